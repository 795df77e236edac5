' Handles the option controls on the selection form. These cover a confirmation for shutting the
' computer down when timing completes, a color picker for GroupBox2, two checkboxes that switch a
' fixed roster of widget forms between transparent/borderless and top-most states, and dragging
' this form by its tab strip. Each handler is wired with Handles and wraps its body in a Try with
' an empty Catch, so an exception ends the handler silently while the assignments that already ran
' stay in place. State carried between handlers is the timercount field, fed by the timer text
' box, and mPrevPos, which the mouse-move handler keeps from one event to the next. The
' transparency and top-most handlers name every widget form explicitly, so a new widget must be
' added to each branch of each handler by hand.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation in one bilingual English/Spanish prompt and then sets the checkbox
    ''' explicitly from the answer, overriding whatever state the click itself produced, so the box
    ''' ends up checked only when the user picks Yes.
    ''' </summary>
    Private Sub ComputerShutdown_Click(sender As System.Object, e As System.EventArgs) Handles ComputerShutdown.Click
        Try
            If MessageBox.Show("This action will Shut down your Computer when timing is complete." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta acción apagará su Computadora tan pronto termine el Cronómetro." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' This handler only records the choice in the checkbox; it issues no shutdown
                ' command of its own.
                ComputerShutdown.CheckState = CheckState.Checked
            Else
                ComputerShutdown.CheckState = CheckState.Unchecked
                ' On No, runs the Windows command shutdown /a, which aborts a system shutdown that
                ' is already pending, so declining here also cancels one scheduled earlier; Shell
                ' launches it minimized and returns without waiting for it to finish.
                Call Shell("shutdown /a", AppWinStyle.MinimizedFocus)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows only a paid-version notice and changes no setting; the same message text is repeated
    ''' in the ForceBrowsShtdwn and RestoreBrwsr handlers, so any wording change has to be made in
    ''' all three places.
    ''' </summary>
    Private Sub PinLocation_Click(sender As System.Object, e As System.EventArgs) Handles PinLocation.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.paid-version.example ]")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a background color for GroupBox2, the clicked control being
    ''' ToTrnOffTransp despite the handler's name.
    ''' </summary>
    Private Sub PictureBox3_Click_1(sender As System.Object, e As System.EventArgs) Handles ToTrnOffTransp.Click
        Try
            ' Transparency is switched off before the dialog opens, so even a cancelled pick
            ' leaves this form with AllowTransparency False.
            Me.AllowTransparency = False
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Reset returns the dialog to its default options, including its selected color,
                ' so the next opening does not start from the previous pick.
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Reached only when the dialog returned something other than Cancel, such as OK, so
            ' ColorDialog1.Color holds the user's choice here.
            Me.GroupBox2.BackColor = ColorDialog1.Color
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows only the paid-version notice; no browser setting is changed.
    ''' </summary>
    Private Sub PictureBox3_Click_2(sender As System.Object, e As System.EventArgs) Handles ForceBrowsShtdwn.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.paid-version.example ]")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows only the paid-version notice; nothing is restored.
    ''' </summary>
    Private Sub PictureBox4_Click_1(sender As System.Object, e As System.EventArgs) Handles RestoreBrwsr.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.paid-version.example ]")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the typed text into timercount and into the TimerVal display on every change of the
    ''' text box, including each single keystroke.
    ''' </summary>
    Private Sub UserTime_TextChanged(sender As System.Object, e As System.EventArgs) Handles UserTime.TextChanged
        Try
            ' Runs first; if this assignment throws, the empty Catch also skips the next line, so
            ' TimerVal keeps its previous text while UserTime shows the new one.
            timercount = UserTime.Text
            TimerVal.Text = UserTime.Text
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Switches a fixed list of widget forms between color-keyed transparency with borderless
    ''' picture boxes, and normal opaque drawing with single-line borders.
    ''' </summary>
    Private Sub CollageTrans_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CollageTrans.CheckedChanged
        Try
            ' When checked, each form gets TransparencyKey Color.Black, so any pixel painted
            ' exactly black on it is not drawn and mouse clicks pass through to whatever lies
            ' beneath; a near-black such as RGB (1,1,1) stays visible and clickable.
            If CollageTrans.CheckState = CheckState.Checked Then
                CreatePic2.AllowTransparency = True
                CreatePic2.TransparencyKey = Color.Black
                CreatePic3.AllowTransparency = True
                CreatePic3.TransparencyKey = Color.Black
                CreatePic4.AllowTransparency = True
                CreatePic4.TransparencyKey = Color.Black
                CreatePic6.AllowTransparency = True
                CreatePic6.TransparencyKey = Color.Black
                CreatePic7.AllowTransparency = True
                CreatePic7.TransparencyKey = Color.Black
                CreatePic8.AllowTransparency = True
                CreatePic8.TransparencyKey = Color.Black
                CreatePic18.AllowTransparency = True
                CreatePic18.TransparencyKey = Color.Black
                CreatePic19.AllowTransparency = True
                CreatePic19.TransparencyKey = Color.Black
                CreatePic20.AllowTransparency = True
                CreatePic20.TransparencyKey = Color.Black
                CreatePic21.AllowTransparency = True
                CreatePic21.TransparencyKey = Color.Black
                CreatePic22.AllowTransparency = True
                CreatePic22.TransparencyKey = Color.Black
                CreatePic23.AllowTransparency = True
                CreatePic23.TransparencyKey = Color.Black
                CreatePic24.AllowTransparency = True
                CreatePic24.TransparencyKey = Color.Black
                CreatePic26.AllowTransparency = True
                CreatePic26.TransparencyKey = Color.Black
                FaceCMLogo.AllowTransparency = True
                FaceCMLogo.TransparencyKey = Color.Black
                LornerixLogo.AllowTransparency = True
                LornerixLogo.TransparencyKey = Color.Black
                AlronexLogo.AllowTransparency = True
                AlronexLogo.TransparencyKey = Color.Black
                MediaLinksLogo.AllowTransparency = True
                MediaLinksLogo.TransparencyKey = Color.Black
                VoiceWidget.AllowTransparency = True
                VoiceWidget.TransparencyKey = Color.Black
                SocialMedias.AllowTransparency = True
                SocialMedias.TransparencyKey = Color.Black
                PelneliaRunner.AllowTransparency = True
                PelneliaRunner.TransparencyKey = Color.Black
                PLAY.AllowTransparency = True
                PLAY.TransparencyKey = Color.Black
                STOPLAYER.AllowTransparency = True
                STOPLAYER.TransparencyKey = Color.Black
                FOWARDPLAYER.AllowTransparency = True
                FOWARDPLAYER.TransparencyKey = Color.Black
                REVERSEPLAYER.AllowTransparency = True
                REVERSEPLAYER.TransparencyKey = Color.Black
                ANIMALS.AllowTransparency = True
                ANIMALS.TransparencyKey = Color.Black
                NEWS.AllowTransparency = True
                NEWS.TransparencyKey = Color.Black
                SPORTS.AllowTransparency = True
                SPORTS.TransparencyKey = Color.Black
                EDUCATION.AllowTransparency = True
                EDUCATION.TransparencyKey = Color.Black
                TimeConfig.AllowTransparency = True
                TimeConfig.TransparencyKey = Color.Black
                FOOD.AllowTransparency = True
                FOOD.TransparencyKey = Color.Black
                BIBLE.AllowTransparency = True
                BIBLE.TransparencyKey = Color.Black
                ViewSelector.AllowTransparency = True
                ViewSelector.TransparencyKey = Color.Black
                Msg.AllowTransparency = True
                Msg.TransparencyKey = Color.Black

                ' The checked branch also removes the border from CreatePictureBox1 on each of the
                ' same forms, in the same order as the transparency list above.
                CreatePic2.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic3.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic4.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic6.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic7.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic8.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic18.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic19.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic20.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic21.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic22.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic23.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic24.CreatePictureBox1.BorderStyle = BorderStyle.None
                CreatePic26.CreatePictureBox1.BorderStyle = BorderStyle.None
                FaceCMLogo.CreatePictureBox1.BorderStyle = BorderStyle.None
                LornerixLogo.CreatePictureBox1.BorderStyle = BorderStyle.None
                AlronexLogo.CreatePictureBox1.BorderStyle = BorderStyle.None
                MediaLinksLogo.CreatePictureBox1.BorderStyle = BorderStyle.None
                VoiceWidget.CreatePictureBox1.BorderStyle = BorderStyle.None
                SocialMedias.CreatePictureBox1.BorderStyle = BorderStyle.None
                PelneliaRunner.CreatePictureBox1.BorderStyle = BorderStyle.None
                PLAY.CreatePictureBox1.BorderStyle = BorderStyle.None
                STOPLAYER.CreatePictureBox1.BorderStyle = BorderStyle.None
                FOWARDPLAYER.CreatePictureBox1.BorderStyle = BorderStyle.None
                REVERSEPLAYER.CreatePictureBox1.BorderStyle = BorderStyle.None
                ANIMALS.CreatePictureBox1.BorderStyle = BorderStyle.None
                NEWS.CreatePictureBox1.BorderStyle = BorderStyle.None
                SPORTS.CreatePictureBox1.BorderStyle = BorderStyle.None
                EDUCATION.CreatePictureBox1.BorderStyle = BorderStyle.None
                TimeConfig.CreatePictureBox1.BorderStyle = BorderStyle.None
                FOOD.CreatePictureBox1.BorderStyle = BorderStyle.None
                BIBLE.CreatePictureBox1.BorderStyle = BorderStyle.None
                ViewSelector.CreatePictureBox1.BorderStyle = BorderStyle.None
                Msg.CreatePictureBox1.BorderStyle = BorderStyle.None
            Else
                ' The unchecked branch turns AllowTransparency off on the same forms that the
                ' checked branch made transparent.
                CreatePic2.AllowTransparency = False
                CreatePic3.AllowTransparency = False
                CreatePic4.AllowTransparency = False
                CreatePic6.AllowTransparency = False
                CreatePic7.AllowTransparency = False
                CreatePic8.AllowTransparency = False
                CreatePic18.AllowTransparency = False
                CreatePic19.AllowTransparency = False
                CreatePic20.AllowTransparency = False
                CreatePic21.AllowTransparency = False
                CreatePic22.AllowTransparency = False
                CreatePic23.AllowTransparency = False
                CreatePic24.AllowTransparency = False
                CreatePic26.AllowTransparency = False
                FaceCMLogo.AllowTransparency = False
                LornerixLogo.AllowTransparency = False
                AlronexLogo.AllowTransparency = False
                MediaLinksLogo.AllowTransparency = False
                VoiceWidget.AllowTransparency = False
                SocialMedias.AllowTransparency = False
                PelneliaRunner.AllowTransparency = False
                PLAY.AllowTransparency = False
                STOPLAYER.AllowTransparency = False
                FOWARDPLAYER.AllowTransparency = False
                REVERSEPLAYER.AllowTransparency = False
                ANIMALS.AllowTransparency = False
                NEWS.AllowTransparency = False
                SPORTS.AllowTransparency = False
                EDUCATION.AllowTransparency = False
                TimeConfig.AllowTransparency = False
                FOOD.AllowTransparency = False
                BIBLE.AllowTransparency = False
                ViewSelector.AllowTransparency = False
                Msg.AllowTransparency = False

                ' This border list also includes CreatePic1, which the checked branch never
                ' touches, so unchecking gives CreatePic1's picture a FixedSingle border that
                ' checking again does not remove.
                CreatePic1.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic2.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic3.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic4.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic6.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic7.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic8.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic18.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic19.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic20.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic21.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic22.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic23.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic24.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                CreatePic26.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                FaceCMLogo.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                LornerixLogo.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                AlronexLogo.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                MediaLinksLogo.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                VoiceWidget.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                SocialMedias.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                PelneliaRunner.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                PLAY.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                STOPLAYER.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                FOWARDPLAYER.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                REVERSEPLAYER.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                ANIMALS.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                NEWS.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                SPORTS.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                EDUCATION.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                TimeConfig.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                FOOD.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                BIBLE.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                ViewSelector.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
                Msg.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Makes a fixed list of forms top-most or not; the list differs from the transparency
    ''' handler's, adding CreatePic17 and PLAYLISTCOLOR and leaving out CreatePic4, whose stacking
    ''' this checkbox never changes.
    ''' </summary>
    Private Sub PicsTopMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles PicsTopMode.CheckedChanged
        Try
            If PicsTopMode.CheckState = CheckState.Checked Then
                ' CreatePic1 is set to not top-most in both branches, so this checkbox never
                ' raises it above other windows.
                CreatePic1.TopMost = False
                CreatePic2.TopMost = True
                CreatePic3.TopMost = True
                CreatePic17.TopMost = True
                CreatePic18.TopMost = True
                CreatePic19.TopMost = True
                CreatePic20.TopMost = True
                CreatePic21.TopMost = True
                CreatePic22.TopMost = True
                CreatePic23.TopMost = True
                CreatePic24.TopMost = True
                CreatePic26.TopMost = True
                PLAYLISTCOLOR.TopMost = True
                FaceCMLogo.TopMost = True
                LornerixLogo.TopMost = True
                AlronexLogo.TopMost = True
                MediaLinksLogo.TopMost = True
                VoiceWidget.TopMost = True
                SocialMedias.TopMost = True
                PelneliaRunner.TopMost = True
                PLAY.TopMost = True
                STOPLAYER.TopMost = True
                FOWARDPLAYER.TopMost = True
                REVERSEPLAYER.TopMost = True
                ANIMALS.TopMost = True
                NEWS.TopMost = True
                SPORTS.TopMost = True
                EDUCATION.TopMost = True
                TimeConfig.TopMost = True
                FOOD.TopMost = True
                BIBLE.TopMost = True
                ViewSelector.TopMost = True
                Msg.TopMost = True
                CreatePic6.TopMost = True
                CreatePic7.TopMost = True
                CreatePic8.TopMost = True
            Else
                ' Clearing TopMost returns each listed form to normal stacking, so windows of
                ' other applications can cover it again once they are activated.
                CreatePic1.TopMost = False
                CreatePic2.TopMost = False
                CreatePic3.TopMost = False
                CreatePic6.TopMost = False
                CreatePic7.TopMost = False
                CreatePic8.TopMost = False
                CreatePic17.TopMost = False
                CreatePic18.TopMost = False
                CreatePic19.TopMost = False
                CreatePic20.TopMost = False
                CreatePic21.TopMost = False
                CreatePic22.TopMost = False
                CreatePic23.TopMost = False
                CreatePic24.TopMost = False
                CreatePic26.TopMost = False
                PLAYLISTCOLOR.TopMost = False
                FaceCMLogo.TopMost = False
                LornerixLogo.TopMost = False
                AlronexLogo.TopMost = False
                MediaLinksLogo.TopMost = False
                VoiceWidget.TopMost = False
                SocialMedias.TopMost = False
                PelneliaRunner.TopMost = False
                PLAY.TopMost = False
                STOPLAYER.TopMost = False
                FOWARDPLAYER.TopMost = False
                REVERSEPLAYER.TopMost = False
                ANIMALS.TopMost = False
                NEWS.TopMost = False
                SPORTS.TopMost = False
                EDUCATION.TopMost = False
                TimeConfig.TopMost = False
                FOOD.TopMost = False
                BIBLE.TopMost = False
                ViewSelector.TopMost = False
                Msg.TopMost = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drags the whole form while the left button is held over the tab strip. For example, with
    ''' mPrevPos at (10,10) and the pointer reported at (15,12), diff is (5,2) and the form moves 5
    ''' right and 2 down. Because the form moved under a stationary pointer, the pointer now sits
    ''' back at (10,10) relative to the control, which is exactly e.Location minus diff, so mPrevPos
    ''' keeps marking the grab point for the next move.
    ''' </summary>
    Private Sub TabControl1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove
        Try
            ' Create Size object to store how far we've moved #1
            Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            ' Check to see if the left mouse button is down #2
            If e.Button = MouseButtons.Left Then
                ' Move Window accordingly. #3
                Me.Location += diff
                ' Create a new point to remember the last
                mPrevPos = e.Location - diff
            Else
                ' While no button is held, the pointer position is still recorded, so the first
                ' move of a new drag measures from the last hover position rather than from a
                ' stale one.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

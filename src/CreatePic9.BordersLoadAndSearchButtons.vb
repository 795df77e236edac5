' Handles the border frame, web view, fade effects and buttons of one picture form. Option Compare
' Text makes string comparisons in this file ignore case. Timer4 grows or shrinks the four border
' panels by 2 pixels per tick, either on this form alone or on this form plus CreatePic1 to 8,
' CreatePic11 to 16 and PLAYLISTCOLOR, depending on checkboxes of PictureFrameSizer.
' Double-clicking Panel3 swaps the picture layout for a docked web browser and double-clicking
' Panel4 swaps back. Left-dragging either border moves the form, and both drag handlers share
' mPrevPos as the grab point.
Option Compare Text

Partial Public Class CreatePic9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Panel1 and Panel3 change width while Panel2 and Panel4 change height, so each tick changes
    ''' all four borders by the same 2 pixels. The four If tests are independent. With
    ''' ResizeIFramesAll clear and both Inc and Reduc checked, the +2 and -2 cancel within one tick.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Plain And evaluates both checkboxes. This branch only touches this form's own
            ' borders, and only while the all-frames box is clear.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If
            ' With ResizeIFramesAll checked, the same 2-pixel step is applied to every form listed
            ' below as well as this one. After 5 ticks every listed border is 10 pixels thinner.
            ' An exception on one form ends this tick there, so forms after it in the list skip
            ' that step.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
                CreatePic2.Panel1.Width -= 2
                CreatePic2.Panel2.Height -= 2
                CreatePic2.Panel3.Width -= 2
                CreatePic2.Panel4.Height -= 2
                CreatePic3.Panel1.Width -= 2
                CreatePic3.Panel2.Height -= 2
                CreatePic3.Panel3.Width -= 2
                CreatePic3.Panel4.Height -= 2
                CreatePic4.Panel1.Width -= 2
                CreatePic4.Panel2.Height -= 2
                CreatePic4.Panel3.Width -= 2
                CreatePic4.Panel4.Height -= 2
                CreatePic5.Panel1.Width -= 2
                CreatePic5.Panel2.Height -= 2
                CreatePic5.Panel3.Width -= 2
                CreatePic5.Panel4.Height -= 2
                CreatePic6.Panel1.Width -= 2
                CreatePic6.Panel2.Height -= 2
                CreatePic6.Panel3.Width -= 2
                CreatePic6.Panel4.Height -= 2
                CreatePic7.Panel1.Width -= 2
                CreatePic7.Panel2.Height -= 2
                CreatePic7.Panel3.Width -= 2
                CreatePic7.Panel4.Height -= 2
                CreatePic8.Panel1.Width -= 2
                CreatePic8.Panel2.Height -= 2
                CreatePic8.Panel3.Width -= 2
                CreatePic8.Panel4.Height -= 2
                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2
                PLAYLISTCOLOR.Panel1.Width -= 2
                PLAYLISTCOLOR.Panel2.Height -= 2
                PLAYLISTCOLOR.Panel3.Width -= 2
                PLAYLISTCOLOR.Panel4.Height -= 2
                CreatePic11.Panel1.Width -= 2
                CreatePic11.Panel2.Height -= 2
                CreatePic11.Panel3.Width -= 2
                CreatePic11.Panel4.Height -= 2
                CreatePic12.Panel1.Width -= 2
                CreatePic12.Panel2.Height -= 2
                CreatePic12.Panel3.Width -= 2
                CreatePic12.Panel4.Height -= 2
                CreatePic13.Panel1.Width -= 2
                CreatePic13.Panel2.Height -= 2
                CreatePic13.Panel3.Width -= 2
                CreatePic13.Panel4.Height -= 2
                CreatePic14.Panel1.Width -= 2
                CreatePic14.Panel2.Height -= 2
                CreatePic14.Panel3.Width -= 2
                CreatePic14.Panel4.Height -= 2
                CreatePic15.Panel1.Width -= 2
                CreatePic15.Panel2.Height -= 2
                CreatePic15.Panel3.Width -= 2
                CreatePic15.Panel4.Height -= 2
                CreatePic16.Panel1.Width -= 2
                CreatePic16.Panel2.Height -= 2
                CreatePic16.Panel3.Width -= 2
                CreatePic16.Panel4.Height -= 2
            End If
            ' Mirror of the shrink block above, growing the same panels on the same forms by 2
            ' pixels each tick.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
                CreatePic2.Panel1.Width += 2
                CreatePic2.Panel2.Height += 2
                CreatePic2.Panel3.Width += 2
                CreatePic2.Panel4.Height += 2
                CreatePic3.Panel1.Width += 2
                CreatePic3.Panel2.Height += 2
                CreatePic3.Panel3.Width += 2
                CreatePic3.Panel4.Height += 2
                CreatePic4.Panel1.Width += 2
                CreatePic4.Panel2.Height += 2
                CreatePic4.Panel3.Width += 2
                CreatePic4.Panel4.Height += 2
                CreatePic5.Panel1.Width += 2
                CreatePic5.Panel2.Height += 2
                CreatePic5.Panel3.Width += 2
                CreatePic5.Panel4.Height += 2
                CreatePic6.Panel1.Width += 2
                CreatePic6.Panel2.Height += 2
                CreatePic6.Panel3.Width += 2
                CreatePic6.Panel4.Height += 2
                CreatePic7.Panel1.Width += 2
                CreatePic7.Panel2.Height += 2
                CreatePic7.Panel3.Width += 2
                CreatePic7.Panel4.Height += 2
                CreatePic8.Panel1.Width += 2
                CreatePic8.Panel2.Height += 2
                CreatePic8.Panel3.Width += 2
                CreatePic8.Panel4.Height += 2
                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2
                PLAYLISTCOLOR.Panel1.Width += 2
                PLAYLISTCOLOR.Panel2.Height += 2
                PLAYLISTCOLOR.Panel3.Width += 2
                PLAYLISTCOLOR.Panel4.Height += 2
                CreatePic11.Panel1.Width += 2
                CreatePic11.Panel2.Height += 2
                CreatePic11.Panel3.Width += 2
                CreatePic11.Panel4.Height += 2
                CreatePic12.Panel1.Width += 2
                CreatePic12.Panel2.Height += 2
                CreatePic12.Panel3.Width += 2
                CreatePic12.Panel4.Height += 2
                CreatePic13.Panel1.Width += 2
                CreatePic13.Panel2.Height += 2
                CreatePic13.Panel3.Width += 2
                CreatePic13.Panel4.Height += 2
                CreatePic14.Panel1.Width += 2
                CreatePic14.Panel2.Height += 2
                CreatePic14.Panel3.Width += 2
                CreatePic14.Panel4.Height += 2
                CreatePic15.Panel1.Width += 2
                CreatePic15.Panel2.Height += 2
                CreatePic15.Panel3.Width += 2
                CreatePic15.Panel4.Height += 2
                CreatePic16.Panel1.Width += 2
                CreatePic16.Panel2.Height += 2
                CreatePic16.Panel3.Width += 2
                CreatePic16.Panel4.Height += 2
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form into browser mode. Transparency is turned off, the table layout and
    ''' cmplayer1 are hidden, and WebBrowser1 fills the form. The four borders stay visible so the
    ''' form can still be dragged, and Panel4 can still be double-clicked to switch back.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            AllowTransparency = False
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
            Dim ask As DialogResult
            ' A bilingual prompt picks between two outcomes. Yes navigates to an address the user
            ' types. No loads the browser's home page.
            ask = MessageBox.Show("Would you like to enter a Web Url Page now?" & vbCr & vbCr & vbCr & vbCr & "Desea entrar una Dirección de Página ahora?" & vbCr & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ask = Windows.Forms.DialogResult.Yes Then
                ' The typed text goes to Navigate unchanged, with no prefix or check added here.
                Dim frm As String = InputBox("Enter the Url Page" & vbCr & vbCr & "Entrar la Dirección de la Página", "Pelnelia", "")
                WebBrowser1.Navigate(frm.ToString)
                WebBrowser1.Update()
                Exit Sub
            Else
                WebBrowser1.GoHome()
                WebBrowser1.Update()
            End If
        Catch ex As Exception
            ' If anything above throws, this path still brings up the browser and loads its home
            ' page. Unlike the normal path, it does not touch cmplayer1 or the borders.
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False
            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True
            WebBrowser1.GoHome()
            WebBrowser1.Update()
        End Try
    End Sub

    ''' <summary>
    ''' dif is the pointer's offset from the stored grab point, in panel coordinates. While the left
    ''' button is down, the form moves by dif. e.Location - dif then equals the old mPrevPos, so the
    ''' grab point stays fixed. For example, with mPrevPos at (10,10) and the pointer at (15,12),
    ''' the form moves by (5,2) and mPrevPos stays (10,10).
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim dif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location += dif
                mPrevPos = e.Location - dif
            Else
                ' When no button is pressed, the pointer is only tracked. A drag then starts from
                ' wherever the button went down, and the form does not jump.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Panel3. Because both handlers read and write mPrevPos, either border can
    ''' be used to move the form.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim dif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location += dif
                mPrevPos = e.Location - dif
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs once when the form loads. It minimizes PelneliaSelect, makes the form transparent and
    ''' fades it in, sets the borders to a solid colour, places the CPlayer window and restores
    ''' CreatePic2 to 4.
    ''' </summary>
    Private Sub CreatePic9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PelneliaSelect.WindowState = FormWindowState.Minimized
            AllowTransparency = True
            pcolorsTrans()
            CreatePictureBox1.AllowDrop = True
            ' The fade raises Opacity in 0.1 steps with a 50 ms sleep each. The UI thread is
            ' blocked until the loop ends.
            Dim i As Double = 0.0
            Do
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(50)
                i += 0.1
            Loop While i <= 1.1
            ' Background images are cleared so the brown BackColor set next is what shows on the
            ' borders.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = Color.Brown
            Panel2.BackColor = Color.Brown
            Panel3.BackColor = Color.Brown
            Panel4.BackColor = Color.Brown
            ' CPlayer and its two child controls get fixed positions and sizes, then the window is
            ' restored to normal.
            CPlayer.Location = New Point(322, 20)
            CPlayer.PlayerGroup1.Location = New Point(0, 291)
            CPlayer.ChordsDJList1.Location = New Point(0, 0)
            CPlayer.ChordsDJList1.Size = New Size(363, 287)
            CPlayer.Size = New Size(317, 772)
            CPlayer.WindowState = FormWindowState.Normal
            CreatePic2.WindowState = FormWindowState.Normal
            CreatePic3.WindowState = FormWindowState.Normal
            CreatePic4.WindowState = FormWindowState.Normal
            ' Available physical memory in bytes, formatted with thousands separators.
            AvailableMem.Text = Format(My.Computer.Info.AvailablePhysicalMemory, "#,###,###")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' ChangeFrameSize decides which flag follows the mouse button: _mouseDown in frame-size mode,
    ''' down otherwise. In frame-size mode the cursor stays HSplit even after release.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = False
                Cursor = Cursors.HSplit
            Else
                down = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of MouseUp, setting the same flag that MouseUp clears, chosen by the same
    ''' checkbox.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = True
                Cursor = Cursors.HSplit
            Else
                down = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reverses the Panel3 switch. Transparency returns with black as the key, so black areas of
    ''' the form show through. The table layout fills the form again, and the browser and all four
    ''' borders are hidden. cmplayer1 is left as it was.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            AllowTransparency = True
            TransparencyKey = Color.Black
            TableLayoutPanel1.Dock = DockStyle.Fill
            TableLayoutPanel1.Visible = True
            WebBrowser1.Dock = DockStyle.None
            WebBrowser1.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel4.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An empty search box stops here with a bilingual message. Otherwise the form fades out and
    ''' the text is opened through the shell.
    ''' </summary>
    Private Sub GenerateSearch_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GenerateSearch.MouseClick
        Try
            If ToLookFor.Text = "" Then
                MsgBox("Enter a Page" & vbCr & "Entrar una Página", MsgBoxStyle.Information, "Pelnelia")
                Exit Sub
            End If
            ' i runs 90, 80, ... 10, giving nine opacity steps of 0.1 with 100 ms each, about 0.9
            ' seconds.
            Dim i As Integer = 90
            Do
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                i = i - 10
            Loop While i >= 10
            ' Opacity takes a fraction from 0 to 1, and a value above 1 leaves the form fully
            ' opaque. So this restores full visibility after the fade.
            Me.Opacity = 100
            Process.Start("www." & ToLookFor.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinksOff_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinksOff.MouseClick

    End Sub

    Private Sub LinksOn_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinksOn.MouseClick

    End Sub

    ''' <summary>
    ''' Uses the same nine-step fade-out and restore as GenerateSearch, then asks CreatePic1 to
    ''' change its picture.
    ''' </summary>
    Private Sub ChangeTheMPic_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChangeTheMPic.MouseClick
        Try
            Dim i As Integer = 90
            Do
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                i = i - 10
            Loop While i >= 10
            Me.Opacity = 100
            CreatePic1.PicChanger()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' End stops the whole application at once. Forms are not closed through their normal closing
    ''' events.
    ''' </summary>
    Private Sub TurnTheProgOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnTheProgOff.Click
        Try
            End
        Catch ex As Exception
        End Try
    End Sub

End Class

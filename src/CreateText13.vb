Option Compare Text

Partial Public Class CreateText13
    ''' <summary>
    ''' Last mouse position, shared by the form and Text1 drag handlers. Text1 is docked to fill the
    ''' form at (0,0), so both report the same coordinates.
    ''' </summary>
    Public mPrevPos As System.Drawing.Point = New System.Drawing.Point
    ''' <summary>
    ''' A wrong type or a write failure is silently ignored.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            'This function saves any resourcefile in the specified filepath.
            Dim data() As Byte = file
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch
        End Try
    End Sub
    Private Sub CreateText5_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' This form is scheduled to close, fade out the form
            Dim i As Integer = 90  ' set the opacity level to 90

            Do
                ' Steps run 0.9 down to 0.1, nine steps of 50 ms each, blocking the UI for about
                ' half a second before the form closes.
                Me.Opacity = i / 100 ' set the form opacity based on the variable i divided by 100
                Me.Refresh() ' refresh the form to show that it is being changed
                Threading.Thread.Sleep(50) ' wait 50 milliseconds to see effect
                i -= 10 ' decrease the variable i by 10 so it will continue to fade out the form
            Loop While i >= 10 ' after the variable i reaches 10 stop changing the opacity

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateText5_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' When the form loads,
            Dim i As Double = 0 ' set the opacity to minimum obscurity level 0
            ' The fade-in runs about a dozen 0.1 steps at 100 ms each on the UI thread, so the
            ' form does not respond for over a second.
            Do
                Me.Opacity = i ' set the form opacity based on the variable i
                Me.Refresh() ' refresh the form to show that it is being changed
                Threading.Thread.Sleep(100) ' wait for 1/10 second to see effect
                i += 0.1 ' increase the variable i by 0.1 so it will continue to fade-in the form
            Loop While i <= 1.1 ' after the variable i reaches opaque

            Try
                ' The border is removed only after the fade-in has finished.
                Me.FormBorderStyle = FormBorderStyle.None
                Me.AllowTransparency = False
            Catch
            End Try


        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateText5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' The following determines location of mouse move
            Dim frmOffset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                Me.Location += frmOffset
                ' After the form moves by the offset, the cursor sits back at its old spot
                ' relative to the form, so the grab point stays put. Example: previous (10,5),
                ' mouse (14,8), offset (4,3): the form moves 4,3 and mPrevPos stays (10,5).
                mPrevPos = e.Location - frmOffset
            Else
                ' With no left button held, just track the cursor so the next drag starts from
                ' where it was pressed.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Try
            'This Timer fades the form out and back in on each tick.
            If CPlayer.AddEffectTxt5.CheckState = CheckState.Checked Then
                ' The opacity steps are 0.9, 0.7, 0.5, 0.3 and 0.1, and the loop ends when i
                ' reaches -10.
                Dim i As Integer = 90  ' set the opacity level to 90
                Do
                    Me.Opacity = i / 100 ' set the form opacity based on the variable i divided by 100
                    Me.Refresh() ' refresh the form to show that it is being changed
                    Threading.Thread.Sleep(20) ' wait 20 milliseconds to see effect
                    i -= 20 ' decrease the variable i by 20 so it will continue to fade out the form
                Loop While i >= 0 ' after the variable i drops below 0 stop changing the opacity
                ' After the first tick, the designer's 1000 ms interval is replaced by 5 seconds
                ' between fades.
                Timer1.Interval = 5000
                Dim k As Double = 0 ' set the opacity to minimum obscurity level 0
                Do
                    Me.Opacity = k ' set the form opacity based on the variable k
                    Me.Refresh() ' refresh the form to show that it is being changed
                    Threading.Thread.Sleep(100) ' wait for 1/10 second to see effect
                    k += 0.1 ' increase the variable k by 0.1 so it will continue to fade-in the form
                Loop While k <= 1.1 ' after the variable k reaches opaque
            Else
                ' The timer stops itself once the effect is unchecked, and also on any error.
                Timer1.Stop()
            End If

        Catch
            Timer1.Stop()
        End Try
    End Sub



    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Text1.MouseClick
        Try
            ' Undoes the double-click look by restoring a solid black background and the 3D
            ' border.
            AllowTransparency = False
            BackColor = Color.Black   'ok so clear the Transparent colors
            Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Text1_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Text1.MouseDoubleClick

        Try
            ' With the background painted in the transparency key colour, only the label text
            ' stays visible.
            TransparencyKey = Color.Brown
            BackColor = Color.Brown 'remove transparent color
            AllowTransparency = True
            Text1.BorderStyle = BorderStyle.None

            ' Fade out the form
            Dim i As Integer = 90  ' set the opacity level to 90

            Do
                Me.Opacity = i / 100 ' set the form opacity based on the variable i divided by 100
                Me.Refresh() ' refresh the form to show that it is being changed
                Threading.Thread.Sleep(100) ' wait for 1/10 second to see effect
                i -= 10 ' decrease the variable i by 10 so it will continue to fade out the form
            Loop While i >= 10 ' after the variable i reaches 10 stop changing the opacity

            ' Opacity only takes values from 0 to 1, so 100 acts as fully opaque.
            Me.Opacity = 100 ' make form fully opaque in case it flashes right away for a second right away 
            'Otherwise it is almost invisible when it shows

            'Play Autoload code

            Try
                ' The autoload runs only when Programming is checked and there is input text. Its
                ' errors are swallowed so the list additions below still run.
                If CPlayer.Programming.CheckState = CheckState.Checked AndAlso CPlayer.TAtextOptInput5.Text <> "" Then CPlayer.TactCodePlay5()
            Catch
            End Try

            'Pop out text to the selected lists

            Try
                ' Each checked target gets its own copy of the text. An error in one target skips
                ' all the targets after it.
                If PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked Then
                    If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                        'ChordsDJList1 control
                        CPlayer.ChordsDJList1.Items.Add(Text1.Text)
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' The first item is selected only when nothing is selected yet, so an
                        ' existing selection is left alone. The string literals are converted to
                        ' numbers for the comparison.
                        If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList2.Items.Add(Text1.Text)
                        CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                        If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then CPlayer.ChordsDJList2.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList3.Items.Add(Text1.Text)
                        CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                        If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then CPlayer.ChordsDJList3.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList4.Items.Add(Text1.Text)
                        CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                        If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then CPlayer.ChordsDJList4.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList5.Items.Add(Text1.Text)
                        CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count
                        If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then CPlayer.ChordsDJList5.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList6.Items.Add(Text1.Text)
                        CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count
                        If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then CPlayer.ChordsDJList6.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList7.Items.Add(Text1.Text)
                        CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                        If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then CPlayer.ChordsDJList7.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList8.Items.Add(Text1.Text)
                        CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count
                        If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then CPlayer.ChordsDJList8.SelectedIndex = "0"
                    End If

                    If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                        CPlayer.MainListBox1.Items.Add(Text1.Text)
                        CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count
                        If CPlayer.MainListBox1.SelectedIndex = "-1" Then CPlayer.MainListBox1.SelectedIndex = "0"
                    End If

                    If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                        Screener.MainListBox1.Items.Add(Text1.Text)
                        Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count
                        If Screener.MainListBox1.SelectedIndex = "-1" Then Screener.MainListBox1.SelectedIndex = "0"
                    End If


                End If

            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Text1 covers the whole form, so without this handler the form could not be dragged at all.
    ''' </summary>
    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        ' Use the code from CreateText5_MouseMove to allow the window to be dragged by clicking on Text1.
        Try
            Dim frmOffset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                Me.Location += frmOffset
                mPrevPos = e.Location - frmOffset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        Try


            If CPlayer.ExtTextScrollToPOuts.CheckState = CheckState.Checked Then

                Try
                    ' Timer2 keeps the default 100 ms interval, so this moves the form about 70
                    ' pixels per second.
                    Dim scrollrate As Integer = 7

                    'The following line decreases the current X (horizontal) position
                    'of this form by scrollrate.

                    Me.Left = (Me.Left - scrollrate)

                    'The following line checks to see if the X position of this form is 
                    'less than or equal to 0 minus the width of the screen. If it is, sets the x position to the RIGHT 
                    'border of the screen.
                    If Me.Left <= (0 - Screen.PrimaryScreen.WorkingArea.Width) Then Me.Left = Screen.PrimaryScreen.WorkingArea.Width
                Catch ex As Exception

                End Try

            Else
                ' Scrolling ends when its option is unchecked, and the form stays where it
                ' stopped.
                Timer2.Stop()
            End If
        Catch
        End Try

    End Sub

    Private Sub CreateText5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' KeyPreview is on, so key presses reach the form even while Text1 has focus, and they
            ' are passed on to CPlayer.
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub

End Class

Option Compare Text

Public Class CreateText6
    Private Sub CreateText6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Nine steps of 50 ms take about 0.45 s before the window closes. Exceptions are
            ' swallowed so the close always goes ahead.
            For a As Integer = 90 To 10 Step -10
                Me.Opacity = a / 100.0R
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateText6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Double steps of 0.1 pile up rounding error, so the 1.1 bound makes sure the last
            ' pass reaches full opacity. Form.Opacity caps anything above 1.0. About eleven 100 ms
            ' sleeps block the UI thread, so the fade-in takes roughly 1.1 seconds.
            For i As Double = 0.0 To 1.1 Step +0.1
                Me.Opacity = i
                ' Sleep stops the message loop, so without Refresh no step of the fade would be
                ' painted.
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            Try
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.AllowTransparency = False
            Catch

            End Try
        Catch

        End Try
    End Sub

    Private Sub CreateText6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, Text1.MouseMove
        Try
            ' Get how much it moved
            Dim sz As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Move the window
                Me.Location += sz

                ' Adjust the start point based on our move
                mPrevPos = e.Location - sz
            Else
                ' Set the start point
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Shared by both MouseMove handlers. Any movement without the left button resets it.
    ''' </summary>
    Public mPrevPos As New Point
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If CPlayer.AddEffectTxt6.CheckState = CheckState.Checked Then
                ' Steps are 90, 70, 50, 30 and 10 percent, so the window never fully disappears.
                For a As Integer = 90 To 0 Step -20
                    Me.Opacity = a / 100.0R
                    Me.Refresh()
                    Threading.Thread.Sleep(20)
                Next
                ' The first tick comes after the designer's 1000 ms. Every later tick comes after
                ' 5 seconds.
                Timer1.Interval = 5000

                For i As Double = 0.0 To 1.1 Step +0.1
                    Me.Opacity = i
                    Me.Refresh()
                    Threading.Thread.Sleep(100)
                Next
            Else
                ' Both an unchecked option and any exception stop the timer. It does not restart
                ' itself.
                Timer1.Stop()
            End If
        Catch
            Timer1.Stop()
        End Try
    End Sub

    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Text1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseDoubleClick
        Try
            ' The back colour matches the TransparencyKey, so the background becomes see-through
            ' and only the text shows. A single click restores the black, opaque look.
            Me.TransparencyKey = Color.Brown
            Me.BackColor = Color.Brown
            Me.AllowTransparency = True
            Text1.BorderStyle = BorderStyle.None
            For a As Integer = 90 To 10 Step -10
                Me.Opacity = a / 100.0R
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            ' Opacity is capped at 1.0, so this leaves the window fully opaque after the fade.
            Me.Opacity = 100

            Try
                If CPlayer.Programming.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput6.Text <> "" Then
                        CPlayer.TactCodePlay6()
                    End If
                End If
            Catch
            End Try

            Try
                ' One Try covers every list, so an exception while adding to one list skips all
                ' the lists after it. Items.Add does not check for duplicates, so each
                ' double-click appends the text again.
                If PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked Then
                    If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList1.Items.Add(Me.Text1.Text)
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' SelectedIndex -1 means nothing is selected. Only then is the first item
                        ' selected, so an existing selection is kept.
                        If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList2.Items.Add(Me.Text1.Text)
                        CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                        If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList2.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList3.Items.Add(Me.Text1.Text)
                        CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                        If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList3.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList4.Items.Add(Me.Text1.Text)
                        CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                        If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList4.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList5.Items.Add(Me.Text1.Text)
                        CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count
                        If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList5.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList6.Items.Add(Me.Text1.Text)
                        CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count
                        If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList6.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList7.Items.Add(Me.Text1.Text)
                        CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                        If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList7.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList8.Items.Add(Me.Text1.Text)
                        CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count
                        If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList8.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                        CPlayer.MainListBox1.Items.Add(Me.Text1.Text)
                        CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count

                        If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                            CPlayer.MainListBox1.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                        Screener.MainListBox1.Items.Add(Me.Text1.Text)
                        Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count

                        If Screener.MainListBox1.SelectedIndex = "-1" Then
                            Screener.MainListBox1.SelectedIndex = "0"
                        End If
                    End If

                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            If CPlayer.ExtTextScrollToPOuts.CheckState = CheckState.Checked Then
                Try
                    Dim setpix As Integer
                    setpix = 7
                    ' Timer2 keeps the default 100 ms interval, so this is about 70 px per second.
                    Me.Left = Me.Left - (setpix)
                    If Me.Left <= -System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width Then
                        ' With a 1920 px working area, the window slides until Left reaches -1920
                        ' and then jumps to 1920. It is off-screen for part of each cycle.
                        Me.Left = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
                    End If
                Catch ex As Exception

                End Try
            Else
                ' Unticking the option stops the timer, so it has to be started again to resume
                ' scrolling.
                Timer2.Stop()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' KeyPreview is set, so the form receives key presses first and hands them on.
            CPlayer.keydwnRoutine()
        Catch ex As Exception

        End Try
    End Sub

End Class

' A borderless pop-out window that shows one text label, fades in when it opens, fades out when it
' closes, and can be dragged with the left mouse button. Two timers animate it: one repeats a
' fade-out and fade-in cycle, and the other scrolls the window leftward across the screen. Each
' timer runs only while a check box on CPlayer stays checked. Double-clicking the label makes the
' window background see-through and copies the label text into whichever player lists are selected
' on PlayerControl. Nearly every handler swallows its exceptions, so a failed step leaves the
' window as it was.
Option Compare Text

Public Class CreateText10

    ''' <summary>
    ''' Input that is not a byte array, and any write error, is ignored.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim data As Byte() = DirectCast(file, Byte())
            ' WriteAllBytes with append set to False replaces any existing file at filepath rather
            ' than adding to it.
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch
        End Try
    End Sub
    Private Sub CreateText2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Opacity drops from 0.9 to 0.1 in nine steps of 50 ms, so closing blocks the UI
            ' thread for about 450 ms.
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The loop bound is 1.1 rather than 1 so that the last step still reaches full opacity
            ' after floating-point rounding. Any value past 1 is held at 1 by the form. At 100 ms
            ' per step, the fade-in takes over a second on the UI thread.
            For i As Double = 0 To 1 + 0.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Try
                ' The border is removed only after the fade-in, so the window fades in with its
                ' normal frame.
                FormBorderStyle = FormBorderStyle.None
                AllowTransparency = False
            Catch
            End Try
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This field holds the last mouse position in the coordinates of the control that raised the
    ''' event. The form's MouseMove handler and the label's MouseMove handler both read and write
    ''' it.
    ''' </summary>
    Public mPrevPos As New Point()
    Private Sub CreateText2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            ' Example: mPrevPos is (10,10) and the mouse moves to (15,12). The diff is then (5,2),
            ' and the window moves by that amount.
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += diff
                ' After the window moves, the cursor sits at the same client point as before:
                ' (15,12) minus (5,2) gives (10,10). Storing that point keeps the next diff
                ' relative to the grab point.
                mPrevPos = e.Location - diff
            Else
                ' With no left button held, only the reference point is tracked, so a drag that
                ' starts later does not jump.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The pulse effect repeats only while AddEffectTxt2 is checked. Once it is unchecked,
            ' the next tick stops the timer for good.
            If CPlayer.AddEffectTxt2.CheckState = CheckState.Checked Then
                ' The fade-out passes through 0.9, 0.7, 0.5, 0.3 and 0.1 at 20 ms each, so the
                ' window never becomes fully invisible.
                For i As Integer = 90 To 0 Step -20
                    Me.Opacity = i / 100
                    Me.Refresh()
                    System.Threading.Thread.Sleep(20)
                Next
                ' The pause between pulses is fixed at 5 seconds from the first tick onward,
                ' whatever interval the designer set.
                Timer1.Interval = 5000
                For i As Double = 0 To 1 + 0.1 Step 0.1
                    Me.Opacity = i
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next
            Else
                Timer1.Stop()
            End If
        Catch
            ' Any failure during a pulse stops the timer, so an error is not repeated on every
            ' tick.
            Timer1.Stop()
        End Try
    End Sub

    Private Sub Text1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try
            ' A single click makes the window opaque on a black background and gives the label a
            ' sunken border, which makes it easy to see and grab.
            AllowTransparency = False
            BackColor = Color.Black
            Text1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Text1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseDoubleClick
        Try
            ' Brown is used as both the transparency key and the background, so the background
            ' disappears and only the label's text remains visible.
            TransparencyKey = Color.Brown
            BackColor = Color.Brown
            AllowTransparency = True
            Text1.BorderStyle = Windows.Forms.BorderStyle.None
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            ' After the fade-out, this sets the window back to fully opaque.
            Me.Opacity = 100
            Try
                If CPlayer.Programming.CheckState = CheckState.Checked Then
                    ' TactCodePlay2 is called only when Programming is checked and its input box
                    ' is not empty.
                    If CPlayer.TAtextOptInput2.Text <> "" Then
                        CPlayer.TactCodePlay2()
                    Else
                    End If
                End If
            Catch
            End Try
            Try
                ' The text is shared only when ExtendToTPopOuts is checked. It is then appended
                ' separately to each selected target, so one double-click can add it to several
                ' lists.
                If PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked Then
                    If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList1.Items.Add(Text1.Text)
                        ' The count label is refreshed from the list's item count after each
                        ' append.
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' When a list has no selection (index -1), its first item is selected so
                        ' the list has a current entry.
                        If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList2.Items.Add(Text1.Text)
                        CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                        If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList2.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList3.Items.Add(Text1.Text)
                        CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                        If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList3.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList4.Items.Add(Text1.Text)
                        CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                        If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList4.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList5.Items.Add(Text1.Text)
                        CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count
                        If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList5.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList6.Items.Add(Text1.Text)
                        CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count
                        If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList6.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList7.Items.Add(Text1.Text)
                        CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                        If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList7.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList8.Items.Add(Text1.Text)
                        CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count
                        If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList8.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                    If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                        CPlayer.MainListBox1.Items.Add(Text1.Text)
                        CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count
                        If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                            CPlayer.MainListBox1.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If

                    If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                        ' This target is Screener's main list, not CPlayer's, so monitoring and
                        ' playing are chosen independently.
                        Screener.MainListBox1.Items.Add(Text1.Text)
                        Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count
                        If Screener.MainListBox1.SelectedIndex = "-1" Then
                            Screener.MainListBox1.SelectedIndex = "0"
                        Else
                        End If
                    Else
                    End If
                Else
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Text1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            If CPlayer.ExtTextScrollToPOuts.CheckState = CheckState.Checked Then
                Try
                    Dim scrollValue As Integer = 7
                    ' Each tick moves the window 7 pixels to the left.
                    Me.Left = Me.Left - scrollValue
                    ' Once the window has moved a full working-area width past the left edge, it
                    ' wraps to the right edge. With a 1920-pixel working area, a Left of -1920
                    ' becomes 1920, so the text scrolls in again from the right.
                    If Me.Left <= -System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width Then
                        Me.Left = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
                    Else
                    End If
                Catch ex As Exception
                End Try
            Else
                ' Unchecking ExtTextScrollToPOuts stops the scrolling at the next tick, leaving
                ' the window wherever it is.
                Timer2.Stop()
            End If
        Catch
        End Try
    End Sub

    Private Sub CreateText2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Key presses in this window are passed to CPlayer's keyboard routine, so its
            ' shortcuts still work while the pop-out has focus.
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub

End Class

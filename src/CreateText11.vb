' A borderless pop-out window that fades in on load and fades out on closing, and that the user
' can drag with the left mouse button from either the form or its Text1 control. A single click
' gives it a black background and a framed Text1. A double-click makes the background transparent
' and copies Text1's text into whichever list boxes on CPlayer and Screener the PlayerControl
' check boxes select. Timer1 repeats a fade-out and fade-in pulse, and Timer2 scrolls the window
' leftward across the screen. Each timer stops itself once its CPlayer check box is cleared. With
' Option Compare Text, string comparisons in this class ignore case.
Option Compare Text

Public Class CreateText11
    ''' <summary>
    ''' Writes the bytes to filepath, replacing any existing file, because the append argument is
    ''' False.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim Data As Byte() = DirectCast(file, Byte())
            ' A non-Byte() argument throws here and is swallowed.
            My.Computer.FileSystem.WriteAllBytes(filepath, Data, False)
        Catch
        End Try
    End Sub

    Private Sub CreateText3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Steps opacity through 0.9, 0.8 … 0.1, with a 50 ms pause after each step, so the
            ' fade takes about 450 ms before the form closes.
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateText3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The Double loop runs from 0 upward in steps of 0.1 until it passes 1.1. Each Refresh
            ' and Sleep makes every level visible for 100 ms.
            For i As Double = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Try
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None 'remove border
                Me.AllowTransparency = False
            Catch : End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This grab point is shared by the form's MouseMove and Text1's MouseMove.
    ''' </summary>
    Public mPrevPos As New System.Drawing.Point
    Private Sub CreateText3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' The delta is how far the pointer has moved from the grab point, in the sender's
            ' coordinates.
            Dim tDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
                Me.Location += tDelta
                ' This works out to the old mPrevPos, so the grab point stays fixed while
                ' dragging. For example, with grab point (10,10) and the pointer at (15,12), the
                ' delta is (5,2): the form moves 5 right and 2 down, and the grab point stays
                ' (10,10).
                mPrevPos = e.Location - tDelta
            Else
                ' Without the left button held, the grab point just follows the pointer, so the
                ' next drag starts with no jump.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The pulse only runs while CPlayer's AddEffectTxt3 box is checked. Otherwise the
            ' timer stops, and it stays stopped until something restarts it.
            If CPlayer.AddEffectTxt3.CheckState = CheckState.Checked Then
                ' The values run 90, 70, 50, 30, 10, so the fade-out ends at 0.1 opacity rather
                ' than 0.
                For i As Integer = 90 To 0 Step -20
                    Me.Opacity = i / 100
                    Me.Refresh()
                    System.Threading.Thread.Sleep(20)
                Next
                ' The interval is set on every tick, so each pulse after this one comes 5 seconds
                ' apart.
                Timer1.Interval = 5000
                For i As Double = 0 To 1.1 Step 0.1
                    Me.Opacity = i
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next
            Else
                Timer1.Stop()
            End If
        Catch
            Timer1.Stop()
        End Try
    End Sub

    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try
            ' The click turns transparency off and shows a solid black back with a framed Text1.
            ' This undoes the see-through look that the double-click sets.
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Me.Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Text1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseDoubleClick
        Try
            ' TransparencyKey and BackColor are set to the same colour, so the form's background
            ' is drawn see-through and only Text1 stays visible.
            Me.TransparencyKey = System.Drawing.Color.Brown
            Me.BackColor = System.Drawing.Color.Brown
            Me.AllowTransparency = True
            Me.Text1.BorderStyle = BorderStyle.None

            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            ' This restores full visibility after the fade loop. WinForms treats any opacity above
            ' 1 as fully opaque.
            Me.Opacity = 100

            Try
                ' The TactCodePlay3 call runs only when Programming is checked and TAtextOptInput3
                ' is not empty. Its own Try keeps a failure there from stopping the list copying
                ' below.
                If CPlayer.Programming.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput3.Text <> "" Then
                        CPlayer.TactCodePlay3()
                    End If
                End If
            Catch
            End Try

            Try
                ' Nothing is copied unless ExtendToTPopOuts is checked. After that, each
                ' SelectPlayer box adds the text on its own, so one double-click can fill several
                ' lists.
                If PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked Then
                    If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList1.Items.Add(Me.Text1.Text)
                        ' The count label is refreshed right after the Add, so it includes the new
                        ' item.
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' The string "-1" is converted to a number before comparing. When the list
                        ' had no selection, the first item gets selected.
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
                    ' MonitorMainPlayer sends the text to Screener's main list instead of
                    ' CPlayer's, and uses the same count and first-selection steps.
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

    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim tDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
                Me.Location += tDelta
                mPrevPos = e.Location - tDelta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Scrolling runs only while ExtTextScrollToPOuts is checked. Otherwise Timer2 stops.
            If CPlayer.ExtTextScrollToPOuts.CheckState = CheckState.Checked Then
                Try
                    Dim speedScroll As Integer = 7
                    ' Each tick moves the window 7 pixels to the left.
                    Me.Left -= speedScroll
                    ' Once the window is a full working-area width off the left edge, it jumps to
                    ' the right edge. For example, with a width of 1920, it reaches Left = -1920
                    ' and restarts at 1920.
                    If Me.Left <= 0 - Screen.PrimaryScreen.WorkingArea.Width Then Me.Left = Screen.PrimaryScreen.WorkingArea.Width
                Catch ex As Exception
                End Try
            Else
                Timer2.Stop()
            End If
        Catch
        End Try
    End Sub

    Private Sub CreateText3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Key presses on this window are handed to CPlayer's keydwnRoutine, so it answers keys
            ' the same way CPlayer does.
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub
End Class

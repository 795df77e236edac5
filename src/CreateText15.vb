' Runs a borderless, draggable pop-out text window that fades in on load and fades out on close,
' and can repeatedly pulse or scroll across the screen while options on CPlayer stay checked. Both
' mouse-move handlers share mPrevPos, so dragging works whether the pointer is over the form or
' over Text1. A single click on Text1 shows an opaque black background with a 3D border. A double
' click turns the background see-through, then passes Text1's text to CPlayer, PlayerControl and
' Screener lists. Each fade loop calls Sleep on the UI thread, so the window does not respond
' while it runs.
Option Compare Text
Option Explicit On
Imports WMPLib
Imports AxWMPLib
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Reflection.Assembly
Imports System.ComponentModel.Component
Imports System.Windows.Input

Public Class CreateText15
    ''' <summary>
    ''' Writes the bytes over any existing file. If file is not a Byte array or the write fails, the
    ''' error is swallowed and nothing is written.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim buff() As Byte = file

            My.Computer.FileSystem.WriteAllBytes(filepath, buff, False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Last pointer position in client coordinates, shared by both MouseMove handlers; while the
    ''' left button is held it stays at the point where the window was grabbed.
    ''' </summary>
    Public mPrevPos As New Point

    Private Sub CreateText7_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyClass.FormClosing

        Try

            ' Steps opacity 0.9, 0.8 … 0.1: nine steps at 50 ms, so closing pauses for about 450
            ' ms before the form disappears.
            For i = 90 To 10 Step -10
                'loop from 0.9 to 0.1
                Me.Opacity = i / 100
                ' Refresh repaints at each step; without it the fade could finish before any
                ' intermediate opacity is drawn.
                Me.Refresh()
                'pause for effect
                System.Threading.Thread.Sleep(50)
            Next

        Catch ex As Exception
        End Try

    End Sub

    Private Sub CreateText7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Opacity values above 1.0 are clamped to 1.0 by WinForms, so the last step past 1.0
            ' only keeps the form fully opaque; about eleven steps at 100 ms block for roughly a
            ' second.
            For i = 0 To 1.1 Step 0.1
                'loop from 0 to 1.1
                Me.Opacity = i
                Me.Refresh()

                'pause for effect
                System.Threading.Thread.Sleep(100)
            Next

            'Eliminar el borde
            Try

                ' Removing the border after the fade means the form can only be moved through the
                ' MouseMove drag handlers.
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.AllowTransparency = False
            Catch

            End Try

        Catch

        End Try

    End Sub

    Private Sub CreateText7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyClass.MouseMove
        Try
            ' d is how far the pointer moved since the last event, for example grab at (10,10)
            ' then move to (15,12) gives d = (5,2).
            Dim d As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                ' Moving the window by d puts the pointer back over the same client point, so
                ' e.Location - d equals the grab point again, (10,10) in the example.
                Me.Location += d
                mPrevPos = e.Location - d
            Else
                ' With no button held, the current point is tracked so that the next drag starts
                ' from where the button was pressed.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            ' Each tick pulses the window while the effect box stays checked; once it is
            ' unchecked, or on any error, the timer stops itself.
            If CPlayer.AddEffectTxt1.CheckState = CheckState.Checked Then

                ' Fades out through 0.9, 0.7, 0.5, 0.3, 0.1: five steps at 20 ms. The window never
                ' reaches 0, so it stays faintly visible.
                For i = 90 To 0 Step -20
                    'loop from 0.9 to 0.1
                    Me.Opacity = i / 100
                    Me.Refresh()
                    'pause for effect
                    System.Threading.Thread.Sleep(20)
                Next

                ' Later ticks come every 5 seconds, whatever interval the timer started with.
                Timer1.Interval = 5000

                For i = 0 To 1.1 Step 0.1
                    'loop from 0 to 1.1
                    Me.Opacity = i
                    Me.Refresh()

                    'pause for effect
                    System.Threading.Thread.Sleep(100)
                Next

            Else : Timer1.Stop()
            End If

        Catch : Timer1.Stop()
        End Try
    End Sub

    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick

        Try
            ' Reverses the double-click state: transparency is turned off, the background becomes
            ' solid black and the text box gets a visible border.
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Text1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseDoubleClick
        Try
            ' Using Brown for both TransparencyKey and BackColor makes the background see-through,
            ' so only the text box content stays visible.
            Me.TransparencyKey = Color.Brown
            Me.BackColor = Color.Brown
            Me.AllowTransparency = True
            Text1.BorderStyle = BorderStyle.None

            ' Nine steps at 100 ms fade the form to 0.1 over about 900 ms.
            For i = 90 To 10 Step -10
                'loop from 0.9 to 0.1
                Me.Opacity = i / 100
                Me.Refresh()
                'pause for effect
                System.Threading.Thread.Sleep(100)
            Next

            ' 100 is clamped to 1.0, which restores full opacity right after the fade.
            Me.Opacity = 100

            Try
                ' Runs CPlayer's code action only when programming is enabled and its input text
                ' is not empty; a failure here is swallowed so the list updates below still run.
                If CPlayer.Programming.CheckState = CheckState.Checked AndAlso CPlayer.TAtextOptInput7.Text <> "" Then
                    CPlayer.TactCodePlay7()
                End If
            Catch
            End Try

            '##########################################################

            Try
                ' The master checkbox gates every list. Each checked player selector then appends
                ' the same text, so one double click can add it to several lists.
                If PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked Then

                    If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList1.Items.Add(Text1.Text)
                        ' The count label is refreshed from Items.Count after the add, so it
                        ' includes the new entry.
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' Selects the first entry only if nothing was selected yet, so an existing
                        ' selection is not moved.
                        If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList2.Items.Add(Text1.Text)
                        CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                        If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList2.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList3.Items.Add(Text1.Text)
                        CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                        If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList3.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList4.Items.Add(Text1.Text)
                        CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                        If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList4.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList5.Items.Add(Text1.Text)
                        CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count
                        If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList5.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList6.Items.Add(Text1.Text)
                        CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count
                        If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList6.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList7.Items.Add(Text1.Text)
                        CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                        If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList7.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                        CPlayer.ChordsDJList8.Items.Add(Text1.Text)
                        CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count
                        If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList8.SelectedIndex = "0"
                        End If
                    End If

                    If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                        CPlayer.MainListBox1.Items.Add(Text1.Text)
                        CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count
                        If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                            CPlayer.MainListBox1.SelectedIndex = "0"
                        End If
                    End If

                    ' The monitor option writes to Screener's main list rather than to CPlayer's.
                    If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                        Screener.MainListBox1.Items.Add(Text1.Text)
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

    Private Sub Text1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            ' Coordinates here are relative to Text1, not to the form, but the drag offset d works
            ' the same way because only differences are used.
            Dim d As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location += d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Try
            ' Scrolls only while the scroll option is checked; unchecking it stops the timer on
            ' the next tick.
            If CPlayer.ExtTextScrollToPOuts.CheckState = CheckState.Checked Then

                Try
                    ' Moves 7 pixels left per tick, so the scroll speed depends on the timer
                    ' interval.
                    Dim speed As Integer = 7
                    Me.Left = Me.Left - speed

                    ' Wraps around once the left edge has moved a full working-area width off
                    ' screen. For example, with a width of 1920, at Left ≤ -1920 it jumps to Left
                    ' = 1920 and scrolls in again from the right.
                    If Me.Left <= -System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width Then
                        Me.Left = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
                    End If
                Catch ex As Exception

                End Try
            Else
                Timer2.Stop()

            End If
        Catch
        End Try

    End Sub

    Private Sub CreateText7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyClass.KeyDown
        Try
            ' Forwards key presses to CPlayer, so the pop-out responds to keys the same way the
            ' main window does.
            CPlayer.keydwnRoutine()
        Catch ex As Exception

        End Try
    End Sub

End Class

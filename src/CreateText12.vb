' A borderless pop-out form that shows text in Text1, fades in when it loads and fades out when it
' closes, and can be dragged by either the form or the label through the shared mPrevPos. Timer1
' makes the text blink while a CPlayer checkbox stays checked, and Timer2 scrolls the form
' leftward across the primary screen while another CPlayer checkbox stays checked; each timer
' stops itself once its checkbox is cleared. A single click on the text gives an opaque black
' look, and a double-click gives a transparent look and, depending on PlayerControl checkboxes,
' appends the text to list boxes on CPlayer and Screener. Nearly every handler swallows its
' exceptions, so a failure leaves the form as it was without any message. Option Compare Text
' makes string comparisons in this file case-insensitive.
Option Compare Text
Public Class CreateText12

    ''' <summary>
    ''' Last mouse position seen by the drag handlers, shared by the form and Text1 move handlers so
    ''' that either one can continue a drag.
    ''' </summary>
    Public mPrevPos As New Point
#Region "Resource Changing"

    ''' <summary>
    ''' Writes the byte array to filepath and replaces any existing file, because append is False;
    ''' if file is not a Byte() the DirectCast throws, the empty Catch absorbs it, and nothing is
    ''' written.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal [file] As Object)
        Try
            Dim data() As Byte = DirectCast([file], Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Fades out before the form closes: opacity goes 0.9, 0.8 … 0.1 in nine steps with 50 ms
    ''' sleeps, so it blocks the UI thread for about 450 ms.
    ''' </summary>
    Private Sub CreateText4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Dim xo As Integer = 90
            Do While xo >= 10
                Me.Opacity = (xo / 100)
                ' Refresh forces a repaint, because Sleep blocks the message loop and each opacity
                ' step would otherwise not be drawn.
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                xo = xo - 10
            Loop
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Fades in from 0 to full opacity in 0.1 steps with 100 ms sleeps, which blocks for a little
    ''' over a second while the form opens.
    ''' </summary>
    Private Sub CreateText4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim x As Double
            x = 0.0 ' = 0%
            ' The bound of 1.1 leaves room for rounding error in the repeated 0.1 additions, so
            ' the last step reaches 1.0; any value above 1.0 is clamped to 1.0 by Opacity.
            Do While x <= 1.1
                Me.Opacity = x
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                x += 0.1
            Loop
            Try
                ' Border removal runs only after the fade, and it has its own Try so that a
                ' failure here is absorbed on its own.
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.AllowTransparency = False
            Catch
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drags the form while the left button is held, using mouse coordinates relative to the form.
    ''' </summary>
    Private Sub CreateText4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Dim myDelta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location = Me.Location + myDelta
                ' The form has moved by myDelta, so the pointer's client position is now
                ' e.Location - myDelta, which equals the old mPrevPos. Example: with mPrevPos
                ' (10,10) and e at (15,12), myDelta is (5,2), the form moves 5 right and 2 down,
                ' and mPrevPos stays (10,10), which is the grab point.
                mPrevPos = e.Location - myDelta
            Else
                ' With no left button down, the position is only tracked, so that the first drag
                ' event measures from where the pointer last hovered.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Each tick makes the text blink once while the CPlayer checkbox is checked; unchecking it, or
    ''' any exception, stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Try
            If CPlayer.AddEffectTxt4.CheckState = CheckState.Checked Then

                'Blink disapearance  effect
                Dim xm As Integer = 90
                ' The steps are 0.9, 0.7, 0.5, 0.3 and 0.1, and the loop ends at -10, so the form
                ' dims but never becomes fully invisible.
                Do While xm >= 0
                    Me.Opacity = (xm / 100)
                    Me.Refresh()
                    System.Threading.Thread.Sleep(20)
                    xm -= 20
                Loop

                ' The first tick uses the interval set on the timer elsewhere, and every later
                ' tick comes 5 seconds after the previous one.
                Timer1.Interval = 5000 '5 sec

                Dim x As Double
                x = 0.0 ' = 0%
                Do While x <= 1.1
                    Me.Opacity = x
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)
                    x += 0.1
                Loop
            Else
                Timer1.Stop()
            End If
        Catch generatedExceptionName As Exception
            Timer1.Stop()
        End Try

    End Sub

    ''' <summary>
    ''' A single click restores an opaque black background and a 3D border on Text1. MouseClick also
    ''' fires just before MouseDoubleClick, so a double-click passes through this look first.
    ''' </summary>
    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try
            ' set borders style
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Me.Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Text1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseDoubleClick
        ''New style handling
        Try
            ' Using Brown both as TransparencyKey and as BackColor makes the form background
            ' see-through, so only the text stays visible.
            Me.TransparencyKey = Color.Brown
            Me.BackColor = Color.Brown
            Me.AllowTransparency = True
            Me.Text1.BorderStyle = BorderStyle.None
            ' Dims the form from 0.9 to 0.1 over about 900 ms as a visual cue for the
            ' double-click.
            Dim xm As Integer = 90
            Do While xm >= 10
                Me.Opacity = (xm / 100)
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                xm -= 10
            Loop

            ' 100% is the Integer literal 100, not a percentage; Opacity clamps it to 1.0, so the
            ' form becomes fully opaque again.
            Me.Opacity = 100%

            Try
                ' In VB, comparing a String to Nothing is also true for an empty string, so
                ' TactCodePlay4 runs only when Programming is checked and TAtextOptInput4 holds
                ' some text.
                If CPlayer.Programming.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput4.Text = Nothing Then
                    Else
                        CPlayer.TactCodePlay4()
                    End If
                End If
            Catch
            End Try


            '============================================================================================================
            '============================ PLAYER-2 ======================================================================
            '============================================================================================================


            Try
                ' ExtendToTPopOuts controls all the list additions below. Each Select checkbox is
                ' tested on its own, so the same text can go to several lists in one double-click,
                ' and a repeated double-click adds the text again as a duplicate.
                If PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked Then


                    '==============================================================================
                    '============================ TRACK-SELECT-1 ==================================
                    '==============================================================================

                    If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then

                        ' The count label receives the Integer item count, converted implicitly to
                        ' text.
                        CPlayer.ChordsDJList1.Items.Add(Text1.Text)
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' SelectedIndex is compared with a string that is converted to a number.
                        ' Example: an empty list gets its first item, the count becomes 1,
                        ' SelectedIndex is still -1, so it is set to 0 and the new item becomes
                        ' selected; an existing selection is left alone.
                        If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-2 ==================================
                    '==============================================================================


                    If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then

                        ' Same add, count and select-first steps as list 1, for the second list
                        ' and its TCount2 label.
                        CPlayer.ChordsDJList2.Items.Add(Text1.Text)
                        CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                        If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList2.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-3 ==================================
                    '==============================================================================

                    If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then

                        CPlayer.ChordsDJList3.Items.Add(Text1.Text)
                        CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                        If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList3.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-4 ==================================
                    '==============================================================================

                    If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then

                        CPlayer.ChordsDJList4.Items.Add(Text1.Text)
                        CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                        If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList4.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-5 ==================================
                    '==============================================================================

                    If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then

                        CPlayer.ChordsDJList5.Items.Add(Text1.Text)
                        CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count
                        If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList5.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-6 ==================================
                    '==============================================================================

                    If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then

                        CPlayer.ChordsDJList6.Items.Add(Text1.Text)
                        CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count
                        If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList6.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-7 ==================================
                    '==============================================================================

                    If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then

                        CPlayer.ChordsDJList7.Items.Add(Text1.Text)
                        CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                        If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList7.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-8 ==================================
                    '==============================================================================

                    If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then

                        CPlayer.ChordsDJList8.Items.Add(Text1.Text)
                        CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count
                        If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList8.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ TRACK-SELECT-9 ==================================
                    '==============================================================================

                    If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                        ' The main player list follows the same add, count and select-first
                        ' pattern, with MainListBoxQty as its count label.
                        CPlayer.MainListBox1.Items.Add(Text1.Text)
                        CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count
                        If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                            CPlayer.MainListBox1.SelectedIndex = "0"
                        End If

                    End If

                    '==============================================================================
                    '============================ MONITOR-SCREENER-SELECT-9 =======================
                    '==============================================================================

                    If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then

                        ' Here the target is the list on the Screener form instead of CPlayer,
                        ' controlled by MonitorMainPlayer.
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

    ''' <summary>
    ''' Same drag logic as the form handler, but e is relative to Text1. Because it shares mPrevPos,
    ''' dragging by the label still moves the whole form.
    ''' </summary>
    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim myDelta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location = Me.Location + myDelta
                mPrevPos = e.Location - myDelta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' While ExtTextScrollToPOuts is checked, each tick moves the form 7 pixels left; unchecking it
    ''' stops the timer at the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            If CPlayer.ExtTextScrollToPOuts.CheckState = CheckState.Checked Then
                Try
                    ' Moving Label
                    Dim x As Integer = 7
                    Me.Left = Me.Left - x
                    ' Wraps around once the form has moved a full working-area width past the left
                    ' edge. Example: with a width of 1920, Left reaching -1920 jumps back to 1920,
                    ' so the text comes in again from the right.
                    If Me.Left <= 0 - Screen.PrimaryScreen.WorkingArea.Width Then
                        Me.Left = Screen.PrimaryScreen.WorkingArea.Width
                    End If


                Catch ex As Exception
                End Try
            Else
                Timer2.Stop()
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Forwards every key press to CPlayer.keydwnRoutine without the key data, so the shared key
    ''' handling still runs while this pop-out has focus.
    ''' </summary>
    Private Sub CreateText4_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub

End Class

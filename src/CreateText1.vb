' Shows a borderless pop-out text window that fades in on load, fades out on close and can be
' dragged with the left mouse button. Timer1 repeats a fade-out/fade-in pulse every five seconds,
' and Timer2 scrolls the window leftward across the primary screen. Each timer runs only while its
' matching check box on CPlayer stays checked. Double-clicking the text either opens it as a web
' address or, depending on check boxes on PlayerControl, queues it into the CPlayer or Screener
' lists. Both drag handlers share the mPrevPos field.
Option Compare Text

Imports System.IO
Imports Microsoft.Win32
Imports System.Security.AccessControl

Public Class CreateText1

    ''' <summary>
    ''' The object must be a Byte array, and every failure is swallowed.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim buffer As Byte() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, buffer, False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Steps opacity down from 0.9 to 0.1 in nine steps of 50 ms, about 450 ms in total, before the
    ''' close goes ahead. Refresh repaints each step because Sleep holds the UI thread.
    ''' </summary>
    Private Sub CreateText1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim txeffect1 As Integer = Nothing
            For txeffect1 = 90 To 10 Step -10
                Me.Opacity = txeffect1 / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim TxEffect As Double = Nothing
            ' Opacity climbs by 0.1 every 100 ms, about one second in all. Values the
            ' floating-point loop produces above 1 are clamped by the form to fully opaque.
            For TxEffect = 0 To 1.1 Step 0.1
                Me.Opacity = TxEffect
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            ' currPos is how far the cursor has moved from the stored grab point, in client
            ' coordinates. For example, with mPrevPos (10,10) and the cursor at (15,12), currPos
            ' is (5,2).
            Dim currPos As Drawing.Size = New Drawing.Size(e.X - Me.mPrevPos.X, e.Y - Me.mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The window moves by the same offset. It then sits under the cursor again, so
                ' (15,12) minus (5,2) gives back the grab point (10,10).
                Me.Location += currPos
                Me.mPrevPos = e.Location - currPos
            Else
                ' With no left button held, the current point becomes the grab point for the next
                ' drag.
                Me.mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Both MouseMove handlers read and write this grab point, so starting a drag on the form or on
    ''' Text1 uses the same state.
    ''' </summary>
    Public mPrevPos As System.Drawing.Point = New System.Drawing.Point
    ''' <summary>
    ''' Each tick runs a pulse, but only while AddEffectTxt1 stays checked on CPlayer. The timer
    ''' stops once the box is cleared or an exception occurs.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If CPlayer.AddEffectTxt1.CheckState = CheckState.Checked Then
                Dim txeffect1 As Integer = Nothing
                ' Fades out through 0.9, 0.7, 0.5, 0.3 and 0.1, with 20 ms per step.
                For txeffect1 = 90 To 0 Step -20
                    Me.Opacity = txeffect1 / 100
                    Me.Refresh()
                    Threading.Thread.Sleep(20)
                Next
                ' Sets the gap between later pulses to five seconds, whatever interval the
                ' designer gave the first tick.
                Timer1.Interval = 5000
                Dim TxEffect As Double = Nothing
                For TxEffect = 0 To 1.1 Step 0.1
                    Me.Opacity = TxEffect
                    Me.Refresh()
                    Threading.Thread.Sleep(100)
                Next
            Else
                Me.Timer1.Stop()
            End If
        Catch ex As Exception
            Me.Timer1.Stop()
        End Try
    End Sub
    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Text1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseDoubleClick
        ' Fades out over about 900 ms and then resets opacity. Values above 1 are clamped to fully
        ' opaque.
        Try
            Dim txeffect1 As Integer = Nothing
            For txeffect1 = 90 To 10 Step -10
                Me.Opacity = txeffect1 / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    ' Empty text, or a failed launch of the text, falls back to the address in
                    ' CreatePic14.LinkWeek.
                    If (Text1.Text = "") Then
                        Process.Start("www." & (CreatePic14.LinkWeek.Text))
                    Else
                        Process.Start("www." & (Text1.Text))
                    End If
                Catch ex As Exception
                    Process.Start("www." & (CreatePic14.LinkWeek.Text))
                End Try
            Else
                Try
                    ' Runs CPlayer's code-play routine only when Programming is checked and its
                    ' input box is not empty. Failures are ignored so that the queuing below still
                    ' runs.
                    If CPlayer.Programming.CheckState = CheckState.Checked Then
                        If (CPlayer.TAtextOptInput1.Text <> "") Then CPlayer.TActCodePlay()
                    End If
                Catch
                End Try
                Try
                    ' Queuing needs ExtendToTPopOuts to be checked. Each selector is tested on its
                    ' own, so the same text can go into several lists in one double-click.
                    If PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked Then
                        If PlayerControl.theprocessor.CheckState <> CheckState.Checked Then
                            If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                                ' After each add, the list's count label is updated, and the first
                                ' item is selected if nothing was selected. The string literals
                                ' are turned into numbers at run time for the index compare and
                                ' assignment.
                                CPlayer.ChordsDJList1.Items.Add(Text1.Text)
                                CPlayer.TCount.Text = (CPlayer.ChordsDJList1.Items.Count)
                                If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                                CPlayer.ChordsDJList2.Items.Add(Text1.Text)
                                CPlayer.TCount2.Text = (CPlayer.ChordsDJList2.Items.Count)
                                If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then CPlayer.ChordsDJList2.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                                CPlayer.ChordsDJList3.Items.Add(Text1.Text)
                                CPlayer.TCount3.Text = (CPlayer.ChordsDJList3.Items.Count)
                                If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then CPlayer.ChordsDJList3.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                                CPlayer.ChordsDJList4.Items.Add(Text1.Text)
                                CPlayer.TCount4.Text = (CPlayer.ChordsDJList4.Items.Count)
                                If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then CPlayer.ChordsDJList4.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                                CPlayer.ChordsDJList5.Items.Add(Text1.Text)
                                CPlayer.TCount5.Text = (CPlayer.ChordsDJList5.Items.Count)
                                If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then CPlayer.ChordsDJList5.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                                CPlayer.ChordsDJList6.Items.Add(Text1.Text)
                                CPlayer.TCount6.Text = (CPlayer.ChordsDJList6.Items.Count)
                                If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then CPlayer.ChordsDJList6.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                                CPlayer.ChordsDJList7.Items.Add(Text1.Text)
                                CPlayer.TCount7.Text = (CPlayer.ChordsDJList7.Items.Count)
                                If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then CPlayer.ChordsDJList7.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                                CPlayer.ChordsDJList8.Items.Add(Text1.Text)
                                CPlayer.TCount8.Text = (CPlayer.ChordsDJList8.Items.Count)
                                If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then CPlayer.ChordsDJList8.SelectedIndex() = "0"
                            End If
                            If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                                CPlayer.MainListBox1.Items.Add(Text1.Text)
                                CPlayer.MainListBoxQty.Text = (CPlayer.MainListBox1.Items.Count)
                                If CPlayer.MainListBox1.SelectedIndex = "-1" Then CPlayer.MainListBox1.SelectedIndex() = "0"
                            End If
                            If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                                ' This is the same queuing step, aimed at the Screener form's main
                                ' list instead of CPlayer's.
                                Screener.MainListBox1.Items.Add(Text1.Text)
                                Screener.MainListBoxQty.Text = (Screener.MainListBox1.Items.Count)
                                If Screener.MainListBox1.SelectedIndex = "-1" Then Screener.MainListBox1.SelectedIndex() = "0"
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            ' Uses the same drag logic as the form's MouseMove, but e is relative to Text1.
            ' Dragging starts from wherever the text box is grabbed.
            Dim currPos As Drawing.Size = New Drawing.Size(e.X - Me.mPrevPos.X, e.Y - Me.mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += currPos
                Me.mPrevPos = e.Location - currPos
            Else
                Me.mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Scrolling continues only while ExtTextScrollToPOuts on CPlayer is checked. Otherwise
            ' the timer stops itself.
            If CPlayer.ExtTextScrollToPOuts.CheckState = CheckState.Checked Then
                Try
                    Dim scrollStep As Integer = 7
                    Me.Left -= scrollStep
                    ' Once the window has moved a full working-area width off the left edge, it
                    ' jumps to that width on the right. For example, with a 1920-pixel area it
                    ' wraps from -1920 to 1920 and scrolls in again.
                    If Me.Left <= -Screen.PrimaryScreen.WorkingArea.Width Then
                        Me.Left = Screen.PrimaryScreen.WorkingArea.Width
                    End If
                Catch ex As Exception
                End Try
            Else
                Me.Timer2.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Sends every key pressed on this window to CPlayer's shared key handler, so shortcuts
            ' keep working while a pop-out has focus.
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub
End Class

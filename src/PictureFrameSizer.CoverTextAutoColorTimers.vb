' Drives timed, random selection and recoloring of the moving cover text items. Timer38 and
' Timer39 share the counter tval, and each tick of either adds 1000 to it. Once tval reaches 10000
' while AllSimultaneousFrmClr2 is checked, the timer that got there acts and resets tval to 0.
' Timer38 draws a number from 1 to 50 on every tick, shows it on the Menu form's rlab1 label, and
' copies it into TxtOption2 when the matching MovingText control on CreatePic1 is visible. At the
' threshold, Timer38 calls automcolortxtchange2, while Timer39, which the checkbox starts and
' stops, calls one of automcolortxt1 to automcolortxt50 chosen at random. Every handler here
' catches and discards any exception.
Option Compare Text
Imports System.Threading
Imports System.Threading.Thread
Imports System.Drawing.Drawing2D

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checkbox that gates the threshold action of both timers; its CheckedChanged handler also
    ''' starts and stops Timer39.
    ''' </summary>
    Friend WithEvents AllSimultaneousFrmClr2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Picks a random text slot on every tick and calls automcolortxtchange2 once the shared
    ''' counter reaches 10000.
    ''' </summary>
    Friend WithEvents Timer38 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Runs only while AllSimultaneousFrmClr2 is checked and applies one randomly chosen
    ''' automcolortxt routine each time the shared counter reaches 10000.
    ''' </summary>
    Friend WithEvents Timer39 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Does two independent things per tick: a random pick that may update TxtOption2, then a
    ''' threshold check on tval that may call automcolortxtchange2. The pick happens whatever the
    ''' checkbox state is; only the threshold action depends on it.
    ''' </summary>
    Private Sub Timer38_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer38.Tick
        Try
            ' Forcing the interval to 1000 ms means the interval the timer was started with
            ' applies only to the first tick, and later ticks come about one second apart,
            ' matching the 1000 added to tval.
            Timer38.Interval = 1000
            ' Timer39_Tick also adds to tval, so while both timers run the 10000 threshold is
            ' reached after about five ticks of each rather than ten.
            tval = tval + 1000
            ' A new Random is seeded from a Guid on each tick, so successive seeds differ.
            Dim findr As New Random(Guid.NewGuid().GetHashCode())
            ' The Integer result is converted to its decimal string, so the label holds "1" to
            ' "50" and the chain below compares that text. The label is shared with Timer39_Tick,
            ' so it shows whichever timer drew last.
            My.Forms.Menu.rlab1.Text = findr.Next(1, 51) 'returns a random number between 1 - 50
            ' Exactly one branch matches the drawn value. A slot whose MovingText control is
            ' hidden leaves TxtOption2 unchanged: for example, a draw of 7 with MovingText7 hidden
            ' changes nothing on this tick, and TxtOption2 keeps its last visible pick.
            If My.Forms.Menu.rlab1.Text = "1" Then
                If CreatePic1.MovingText1.Visible = True Then
                    TxtOption2.Text = "1"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                If CreatePic1.MovingText2.Visible = True Then
                    TxtOption2.Text = "2"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                If CreatePic1.MovingText3.Visible = True Then
                    TxtOption2.Text = "3"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                If CreatePic1.MovingText4.Visible = True Then
                    TxtOption2.Text = "4"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                If CreatePic1.MovingText5.Visible = True Then
                    TxtOption2.Text = "5"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                If CreatePic1.MovingText6.Visible = True Then
                    TxtOption2.Text = "6"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                If CreatePic1.MovingText7.Visible = True Then
                    TxtOption2.Text = "7"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                If CreatePic1.MovingText8.Visible = True Then
                    TxtOption2.Text = "8"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                If CreatePic1.MovingText9.Visible = True Then
                    TxtOption2.Text = "9"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                If CreatePic1.MovingText10.Visible = True Then
                    TxtOption2.Text = "10"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                If CreatePic1.MovingText11.Visible = True Then
                    TxtOption2.Text = "11"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                If CreatePic1.MovingText12.Visible = True Then
                    TxtOption2.Text = "12"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                If CreatePic1.MovingText13.Visible = True Then
                    TxtOption2.Text = "13"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                If CreatePic1.MovingText14.Visible = True Then
                    TxtOption2.Text = "14"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                If CreatePic1.MovingText15.Visible = True Then
                    TxtOption2.Text = "15"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                If CreatePic1.MovingText16.Visible = True Then
                    TxtOption2.Text = "16"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                If CreatePic1.MovingText17.Visible = True Then
                    TxtOption2.Text = "17"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                If CreatePic1.MovingText18.Visible = True Then
                    TxtOption2.Text = "18"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                If CreatePic1.MovingText19.Visible = True Then
                    TxtOption2.Text = "19"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                If CreatePic1.MovingText20.Visible = True Then
                    TxtOption2.Text = "20"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                If CreatePic1.MovingText21.Visible = True Then
                    TxtOption2.Text = "21"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                If CreatePic1.MovingText22.Visible = True Then
                    TxtOption2.Text = "22"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                If CreatePic1.MovingText23.Visible = True Then
                    TxtOption2.Text = "23"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                If CreatePic1.MovingText24.Visible = True Then
                    TxtOption2.Text = "24"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                If CreatePic1.MovingText25.Visible = True Then
                    TxtOption2.Text = "25"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                If CreatePic1.MovingText26.Visible = True Then
                    TxtOption2.Text = "26"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                If CreatePic1.MovingText27.Visible = True Then
                    TxtOption2.Text = "27"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                If CreatePic1.MovingText28.Visible = True Then
                    TxtOption2.Text = "28"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                If CreatePic1.MovingText29.Visible = True Then
                    TxtOption2.Text = "29"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                If CreatePic1.MovingText30.Visible = True Then
                    TxtOption2.Text = "30"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                If CreatePic1.MovingText31.Visible = True Then
                    TxtOption2.Text = "31"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                If CreatePic1.MovingText32.Visible = True Then
                    TxtOption2.Text = "32"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                If CreatePic1.MovingText33.Visible = True Then
                    TxtOption2.Text = "33"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                If CreatePic1.MovingText34.Visible = True Then
                    TxtOption2.Text = "34"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                If CreatePic1.MovingText35.Visible = True Then
                    TxtOption2.Text = "35"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                If CreatePic1.MovingText36.Visible = True Then
                    TxtOption2.Text = "36"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                If CreatePic1.MovingText37.Visible = True Then
                    TxtOption2.Text = "37"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                If CreatePic1.MovingText38.Visible = True Then
                    TxtOption2.Text = "38"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                If CreatePic1.MovingText39.Visible = True Then
                    TxtOption2.Text = "39"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                If CreatePic1.MovingText40.Visible = True Then
                    TxtOption2.Text = "40"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                If CreatePic1.MovingText41.Visible = True Then
                    TxtOption2.Text = "41"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                If CreatePic1.MovingText42.Visible = True Then
                    TxtOption2.Text = "42"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                If CreatePic1.MovingText43.Visible = True Then
                    TxtOption2.Text = "43"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                If CreatePic1.MovingText44.Visible = True Then
                    TxtOption2.Text = "44"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                If CreatePic1.MovingText45.Visible = True Then
                    TxtOption2.Text = "45"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                If CreatePic1.MovingText46.Visible = True Then
                    TxtOption2.Text = "46"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                If CreatePic1.MovingText47.Visible = True Then
                    TxtOption2.Text = "47"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                If CreatePic1.MovingText48.Visible = True Then
                    TxtOption2.Text = "48"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                If CreatePic1.MovingText49.Visible = True Then
                    TxtOption2.Text = "49"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                If CreatePic1.MovingText50.Visible = True Then
                    TxtOption2.Text = "50"
                End If
            End If
            ' The threshold test runs after the random pick, so the pick above is not delayed by
            ' the counter.
            If tval >= 10000 Then
                ' When the box is unchecked, tval is not reset and keeps rising past 10000, so the
                ' action fires on the first tick after the box is checked again.
                If AllSimultaneousFrmClr2.CheckState = CheckState.Checked Then
                    automcolortxtchange2()
                    ' Resetting here also restarts the wait for Timer39, because both timers share
                    ' tval. If automcolortxtchange2 throws, the Catch skips this reset, and the
                    ' next tick calls it again.
                    tval = 0
                    ' The timer is already enabled inside its own tick, so this leaves it running
                    ' at the one-second interval.
                    Timer38.Start()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box starts the periodic random recoloring by Timer39, and clearing it stops
    ''' that timer. Stopping does not reset tval, so a partly accumulated count carries over to the
    ''' next start, and Timer38 can keep advancing it meanwhile.
    ''' </summary>
    Private Sub AllSimultaneousFrmClr2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AllSimultaneousFrmClr2.CheckedChanged
        Try
            If AllSimultaneousFrmClr2.CheckState = CheckState.Checked Then
                Timer39.Start()
            Else
                Timer39.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same on/off pattern for AllSimultaneousFrmClr3: the checkbox state alone decides
    ''' whether Timer22 runs.
    ''' </summary>
    Private Sub AllSimultaneousFrmClr3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllSimultaneousFrmClr3.CheckedChanged
        Try
            If AllSimultaneousFrmClr3.CheckState = CheckState.Checked Then
                Timer22.Start()
            Else
                Timer22.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Waits for ten accumulated seconds, then applies one randomly chosen text color routine. With
    ''' only this timer running and tval starting at 0, ticks raise it to 1000, 2000 and so on. On
    ''' the tenth tick tval reaches 10000, one of the fifty routines runs, and tval drops back to 0.
    ''' </summary>
    Private Sub Timer39_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer39.Tick
        Try
            ' As in Timer38_Tick, only the first tick uses the interval the timer was started
            ' with.
            Timer39.Interval = 1000
            ' Adds to the same counter that Timer38_Tick advances, so running both timers shortens
            ' the wait here as well.
            tval = tval + 1000
            ' Unlike Timer38_Tick, the random draw happens only after the threshold is met, so
            ' this timer changes rlab1 at most once per threshold crossing.
            If tval >= 10000 Then
                ' When the box is unchecked, no routine runs and tval is left unreset.
                If AllSimultaneousFrmClr2.CheckState = CheckState.Checked Then
                    ' A fresh Random is seeded from a new Guid for each draw, as in Timer38_Tick.
                    Dim findr As New Random(Guid.NewGuid().GetHashCode())
                    ' The draw is written to rlab1 on Menu before it is compared, so the label
                    ' shows the number that picked the routine.
                    My.Forms.Menu.rlab1.Text = findr.Next(1, 51) 'returns a random number between 1 - 50
                    ' Each value from 1 to 50 maps to the routine with the same number. Every
                    ' possible draw has a branch, so exactly one routine runs per threshold
                    ' crossing.
                    If My.Forms.Menu.rlab1.Text = "1" Then
                        automcolortxt1()
                    ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                        automcolortxt2()
                    ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                        automcolortxt3()
                    ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                        automcolortxt4()
                    ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                        automcolortxt5()
                    ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                        automcolortxt6()
                    ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                        automcolortxt7()
                    ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                        automcolortxt8()
                    ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                        automcolortxt9()
                    ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                        automcolortxt10()
                    ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                        automcolortxt11()
                    ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                        automcolortxt12()
                    ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                        automcolortxt13()
                    ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                        automcolortxt14()
                    ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                        automcolortxt15()
                    ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                        automcolortxt16()
                    ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                        automcolortxt17()
                    ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                        automcolortxt18()
                    ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                        automcolortxt19()
                    ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                        automcolortxt20()
                    ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                        automcolortxt21()
                    ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                        automcolortxt22()
                    ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                        automcolortxt23()
                    ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                        automcolortxt24()
                    ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                        automcolortxt25()
                    ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                        automcolortxt26()
                    ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                        automcolortxt27()
                    ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                        automcolortxt28()
                    ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                        automcolortxt29()
                    ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                        automcolortxt30()
                    ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                        automcolortxt31()
                    ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                        automcolortxt32()
                    ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                        automcolortxt33()
                    ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                        automcolortxt34()
                    ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                        automcolortxt35()
                    ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                        automcolortxt36()
                    ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                        automcolortxt37()
                    ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                        automcolortxt38()
                    ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                        automcolortxt39()
                    ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                        automcolortxt40()
                    ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                        automcolortxt41()
                    ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                        automcolortxt42()
                    ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                        automcolortxt43()
                    ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                        automcolortxt44()
                    ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                        automcolortxt45()
                    ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                        automcolortxt46()
                    ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                        automcolortxt47()
                    ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                        automcolortxt48()
                    ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                        automcolortxt49()
                    ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                        automcolortxt50()
                    End If
                    ' Reset only after the chosen routine returns. If it throws, the Catch skips
                    ' this line and tval stays at or above 10000, so the next tick makes a new
                    ' draw and tries again.
                    tval = 0
                    ' Called while the timer is already enabled, this keeps it ticking for the
                    ' next ten-second wait.
                    Timer39.Start()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Minimizes this form rather than closing or hiding it, so its controls keep their state and
    ''' its timers keep ticking.
    ''' </summary>
    Private Sub MinimVideoScreen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MinimVideoScreen.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception
        End Try
    End Sub
End Class

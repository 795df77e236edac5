' Four timer handlers on this form each pick a random number from 1 to 16 every tick and write it
' to rlab1 on the Menu form. If the picture or text control for that number is visible, the number
' is copied into PicOptionColor or TxtOption. All four share the counter tval, and each tick adds
' 1000 to it. When tval reaches 10000 and the gating check box is checked, the handler runs a
' colour-change routine and resets tval. Timer19, Timer20 and Timer21 run in turn: each starts the
' next timer (Timer21 starts Timer6) and stops itself, while Timer22 works on the text options on
' its own.
Option Compare Text
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach Timer20_Tick, Timer21_Tick and Timer22_Tick
    ''' to these timers.
    ''' </summary>
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents Timer21 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Only Timer22_Tick reads this check box, and it decides whether that handler calls
    ''' automcolortxtchange1 once tval reaches 10000.
    ''' </summary>
    Friend WithEvents AllSimultaneousFrmClr3 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer22 As System.Windows.Forms.Timer

    ''' <summary>
    ''' First link of the picture chain. It runs once per second until ten ticks have added up, then
    ''' passes control to Timer20 if AutomfrmColor is checked.
    ''' </summary>
    Private Sub Timer19_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        Try
            ' Later ticks come every 1000 ms, which matches the 1000 added to tval, so the 10000
            ' threshold below means about ten ticks, or ten seconds.
            Timer19.Interval = 1000
            ' tval is shared with the other three handlers. Any of them that tick at the same time
            ' all add to the same count, so the threshold is reached sooner.
            tval = tval + 1000
            ' A new Random is built on each tick and seeded from a fresh Guid hash. Instances
            ' created in quick succession therefore do not repeat the same value.
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 17) excludes its upper bound, so the result is 1 to 16. The Integer is
            ' implicitly converted to a string, and the branches below compare it as text.
            My.Forms.Menu.rlab1.Text = r.Next(1, 17)
            ' Each number maps to one control. If that control is hidden, PicOptionColor keeps its
            ' previous value, so a hidden option is never chosen. For example, drawing 4 while
            ' CreatePic4 is hidden leaves the option unchanged for that tick.
            If My.Forms.Menu.rlab1.Text = "1" Then
                If CreatePic1.Visible = True Then
                    PicOptionColor.Text = "1"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                If CreatePic2.Visible = True Then
                    PicOptionColor.Text = "2"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                If CreatePic3.Visible = True Then
                    PicOptionColor.Text = "3"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                If CreatePic4.Visible = True Then
                    PicOptionColor.Text = "4"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                If CreatePic5.Visible = True Then
                    PicOptionColor.Text = "5"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                If CreatePic6.Visible = True Then
                    PicOptionColor.Text = "6"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                If CreatePic7.Visible = True Then
                    PicOptionColor.Text = "7"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                If CreatePic8.Visible = True Then
                    PicOptionColor.Text = "8"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                If CreatePic9.Visible = True Then
                    PicOptionColor.Text = "9"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                ' Number 10 is gated by PLAYLISTCOLOR's visibility, not by a CreatePic10 control,
                ' unlike every other branch here.
                If PLAYLISTCOLOR.Visible = True Then
                    PicOptionColor.Text = "10"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                If CreatePic11.Visible = True Then
                    PicOptionColor.Text = "11"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                If CreatePic12.Visible = True Then
                    PicOptionColor.Text = "12"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                If CreatePic13.Visible = True Then
                    PicOptionColor.Text = "13"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                If CreatePic14.Visible = True Then
                    PicOptionColor.Text = "14"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                If CreatePic15.Visible = True Then
                    PicOptionColor.Text = "15"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                If CreatePic16.Visible = True Then
                    PicOptionColor.Text = "16"
                End If
            End If
            ' If AutomfrmColor is unchecked, nothing here runs: tval keeps growing past 10000, and
            ' the timer keeps picking options every second without handing over.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    ' automcolorchng runs after the last random pick, so it sees the
                    ' PicOptionColor value chosen on this tick.
                    automcolorchng()
                    tval = 0
                    ' The next timer is started before this one stops. The chain always has a live
                    ' timer, and Timer19 ticks no more until something else starts it.
                    Timer20.Start()
                    Timer19.Stop()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Second link of the picture chain. It is started by Timer19_Tick and has the same per-tick
    ''' selection, then hands over to Timer21 after about ten seconds.
    ''' </summary>
    Private Sub Timer20_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        Try
            Timer20.Interval = 1000
            tval = tval + 1000
            ' A new Random on each tick takes its seed from a Guid.
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            ' As in Timer19_Tick, the value 1 to 16 becomes the label text and drives the string
            ' comparisons below.
            My.Forms.Menu.rlab1.Text = r1.Next(1, 17)
            If My.Forms.Menu.rlab1.Text = "1" Then
                If CreatePic1.Visible = True Then
                    PicOptionColor.Text = "1"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                If CreatePic2.Visible = True Then
                    PicOptionColor.Text = "2"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                If CreatePic3.Visible = True Then
                    PicOptionColor.Text = "3"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                If CreatePic4.Visible = True Then
                    PicOptionColor.Text = "4"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                If CreatePic5.Visible = True Then
                    PicOptionColor.Text = "5"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                If CreatePic6.Visible = True Then
                    PicOptionColor.Text = "6"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                If CreatePic7.Visible = True Then
                    PicOptionColor.Text = "7"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                If CreatePic8.Visible = True Then
                    PicOptionColor.Text = "8"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                If CreatePic9.Visible = True Then
                    PicOptionColor.Text = "9"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                ' The tenth option again follows PLAYLISTCOLOR's visibility.
                If PLAYLISTCOLOR.Visible = True Then
                    PicOptionColor.Text = "10"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                If CreatePic11.Visible = True Then
                    PicOptionColor.Text = "11"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                If CreatePic12.Visible = True Then
                    PicOptionColor.Text = "12"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                If CreatePic13.Visible = True Then
                    PicOptionColor.Text = "13"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                If CreatePic14.Visible = True Then
                    PicOptionColor.Text = "14"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                If CreatePic15.Visible = True Then
                    PicOptionColor.Text = "15"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                If CreatePic16.Visible = True Then
                    PicOptionColor.Text = "16"
                End If
            End If
            ' tval was reset to 0 by Timer19 at the hand-off, so this threshold normally needs ten
            ' ticks of this timer. Ticks from Timer22 add to the same count.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    automcolorchng()
                    tval = 0
                    ' The hand-off happens in the same order as in Timer19_Tick: start the
                    ' successor, then stop this timer.
                    Timer21.Start()
                    Timer20.Stop()
                    ' framechange runs only after the hand-off to Timer21. If it throws, the
                    ' exception is swallowed, but the timer switch has already taken effect.
                    framechange()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Third link of the picture chain. It is started by Timer20_Tick and, after its ten seconds,
    ''' moves on to Timer6 instead of any timer in this file.
    ''' </summary>
    Private Sub Timer21_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer21.Tick
        Try
            Timer21.Interval = 1000
            tval = tval + 1000
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            ' The random number and its mapping work the same way as in the two earlier handlers,
            ' with the same 1 to 16 range and the same visibility checks.
            My.Forms.Menu.rlab1.Text = r2.Next(1, 17)
            If My.Forms.Menu.rlab1.Text = "1" Then
                If CreatePic1.Visible = True Then
                    PicOptionColor.Text = "1"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                If CreatePic2.Visible = True Then
                    PicOptionColor.Text = "2"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                If CreatePic3.Visible = True Then
                    PicOptionColor.Text = "3"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                If CreatePic4.Visible = True Then
                    PicOptionColor.Text = "4"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                If CreatePic5.Visible = True Then
                    PicOptionColor.Text = "5"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                If CreatePic6.Visible = True Then
                    PicOptionColor.Text = "6"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                If CreatePic7.Visible = True Then
                    PicOptionColor.Text = "7"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                If CreatePic8.Visible = True Then
                    PicOptionColor.Text = "8"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                If CreatePic9.Visible = True Then
                    PicOptionColor.Text = "9"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                If PLAYLISTCOLOR.Visible = True Then
                    PicOptionColor.Text = "10"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                If CreatePic11.Visible = True Then
                    PicOptionColor.Text = "11"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                If CreatePic12.Visible = True Then
                    PicOptionColor.Text = "12"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                If CreatePic13.Visible = True Then
                    PicOptionColor.Text = "13"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                If CreatePic14.Visible = True Then
                    PicOptionColor.Text = "14"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                If CreatePic15.Visible = True Then
                    PicOptionColor.Text = "15"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                If CreatePic16.Visible = True Then
                    PicOptionColor.Text = "16"
                End If
            End If

            ' The exit test is the same as in the earlier links: tval must reach 10000 and
            ' AutomfrmColor must be checked. Otherwise this timer keeps ticking.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    automcolorchng()
                    tval = 0
                    ' Timer6 is started here, so the sequence leaves the three timers in this file
                    ' and continues elsewhere.
                    Timer6.Start()
                    Timer21.Stop()
                    ' framechange is called after the switch, just as in Timer20_Tick.
                    framechange()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Text counterpart of the picture handlers. It draws 1 to 16, stores the number in TxtOption
    ''' if CreateText for that number is visible, and every ten seconds calls automcolortxtchange1
    ''' when AllSimultaneousFrmClr3 is checked.
    ''' </summary>
    Private Sub Timer22_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer22.Tick
        Try
            Timer22.Interval = 1000
            tval = tval + 1000
            ' A separate Random is seeded from a fresh Guid hash each tick, and the result is
            ' written to the same Menu label the picture timers use. Whichever timer ticked last
            ' sets its text.
            Dim rtxt As New Random(Guid.NewGuid().GetHashCode())
            My.Forms.Menu.rlab1.Text = rtxt.Next(1, 17)
            ' Unlike the picture handlers, option 10 here is gated by its own CreateText10
            ' control.
            If My.Forms.Menu.rlab1.Text = "1" Then
                If CreateText1.Visible = True Then
                    TxtOption.Text = "1"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                If CreateText2.Visible = True Then
                    TxtOption.Text = "2"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                If CreateText3.Visible = True Then
                    TxtOption.Text = "3"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                If CreateText4.Visible = True Then
                    TxtOption.Text = "4"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                If CreateText5.Visible = True Then
                    TxtOption.Text = "5"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                If CreateText6.Visible = True Then
                    TxtOption.Text = "6"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                If CreateText7.Visible = True Then
                    TxtOption.Text = "7"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                If CreateText8.Visible = True Then
                    TxtOption.Text = "8"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                If CreateText9.Visible = True Then
                    TxtOption.Text = "9"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                If CreateText10.Visible = True Then
                    TxtOption.Text = "10"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                If CreateText11.Visible = True Then
                    TxtOption.Text = "11"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                If CreateText12.Visible = True Then
                    TxtOption.Text = "12"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                If CreateText13.Visible = True Then
                    TxtOption.Text = "13"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                If CreateText14.Visible = True Then
                    TxtOption.Text = "14"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                If CreateText15.Visible = True Then
                    TxtOption.Text = "15"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                If CreateText16.Visible = True Then
                    TxtOption.Text = "16"
                End If
            End If


            ' Each tick adds 1000 to the same tval the picture timers use. While both kinds run,
            ' this threshold can be crossed by their combined ticks, and the reset below also
            ' resets their count.
            If tval >= 10000 Then
                ' This test uses AllSimultaneousFrmClr3 rather than AutomfrmColor. Unchecking it
                ' leaves TxtOption still being picked every tick but skips the text colour change.
                If AllSimultaneousFrmClr3.CheckState = CheckState.Checked Then
                    automcolortxtchange1()
                    tval = 0
                    ' Timer22 is started again instead of handing over to another timer, and it is
                    ' never stopped here. The text cycle repeats every ten seconds for as long as
                    ' the timer runs.
                    Timer22.Start()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

' Runs a relay of five one-second Windows Forms timers that, on each tick, pick a random option
' number from 1 to 16 and copy it into PicOptionColor when the matching picture control is
' visible. Every handler adds 1000 to the shared tval counter. Once tval reaches 10000 and
' AutomfrmColor is checked, the handler calls automcolorchng, clears tval and passes control to
' the next timer, so 14 leads to 15, then 16, 17, 18 and finally 19. The pick is written to rlab1
' on the Menu form, and the branches read it back from that label rather than from the local
' number. Each handler swallows any exception, so a failure ends that tick early.
Option Compare Text

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer15 to Timer19 are the later links of the relay. In this file each of them is started by
    ''' the handler of the timer before it, at the moment that handler stops its own timer.
    ''' </summary>
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer19 As System.Windows.Forms.Timer

#Region "AUTOM COLOR CHANGE"

    ''' <summary>
    ''' First link of the relay. On each tick it adds a second to tval, draws a random option,
    ''' applies it if its control is visible, and then checks whether ten seconds have passed.
    ''' Unlike the other handlers, it also calls framechange after handing off.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        Try
            ' Interval is set on every tick, so only the first tick depends on the interval the
            ' timer started with. Every tick after that is one second apart.
            Timer14.Interval = 1000
            ' tval is shared by all five handlers and counts milliseconds in steps of 1000.
            ' Starting from 0, it reaches 10000 on the tenth tick: for example, 9000 + 1000 =
            ' 10000 passes the hand-off test below.
            tval = tval + 1000
            ' Random is seeded from a Guid. A new instance each second gets a different seed, so
            ' repeated picks are not expected to match.
            Dim r As Random = New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 17) excludes its upper bound, so the pick is 1 to 16. The Integer is stored
            ' as its string form in the label, and the If chain below compares against that text.
            My.Forms.Menu.rlab1.Text = r.Next(1, 17)

            ' Each branch updates PicOptionColor only when the matching control is visible. If the
            ' picked control is hidden, PicOptionColor keeps whatever value it had, and this tick
            ' changes nothing there.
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
                ' Option 10 depends on the visibility of PLAYLISTCOLOR, not on a CreatePic control
                ' like the other fifteen options. A change to how option 10 is shown has to keep
                ' this check in step.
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
            ' tval is reset only inside this block. If AutomfrmColor is unchecked, tval keeps
            ' growing past 10000 and the test stays true, so the hand-off happens on the first
            ' tick after the box is checked.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    ' automcolorchng runs before the counter is cleared and before any timer is
                    ' switched, so it runs while Timer14 is still the active link.
                    automcolorchng()
                    ' tval is cleared before the next timer starts, so Timer15 counts its own ten
                    ' ticks from zero instead of handing off on its first tick.
                    tval = 0
                    ' The next timer is started and this one stopped within the same tick. Windows
                    ' Forms timers raise Tick on the UI thread, so the two handlers never run at
                    ' the same moment.
                    Timer15.Start()
                    Timer14.Stop()
                    ' framechange is called after the switch, so it runs with Timer15 started and
                    ' Timer14 stopped. Among these five handlers, only this one calls it.
                    framechange()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Second link of the relay. Each tick it runs the same steps as Timer14_Tick. After ten
    ''' seconds with AutomfrmColor checked, it hands off to Timer16 and does not call framechange.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        Try
            ' Resetting the interval on each tick keeps this link at one-second steps whatever
            ' interval the timer had when started.
            Timer15.Interval = 1000
            tval = tval + 1000
            ' As in the first link, a new Guid-seeded Random is made every tick, so each pick is
            ' drawn independently.
            Dim r As Random = New Random(Guid.NewGuid().GetHashCode())
            ' The 1 to 16 pick goes through the Menu label as text. The comparisons below depend
            ' on that label holding exactly the digits written here.
            My.Forms.Menu.rlab1.Text = r.Next(1, 17)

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
                ' As in every handler, option 10 checks PLAYLISTCOLOR instead of a CreatePic
                ' control.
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
            ' tval is shared with the other handlers, so its value on entry comes from wherever
            ' the previous link left it. After a normal hand-off that value is zero.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    automcolorchng()
                    tval = 0
                    ' tval is cleared before Timer16 starts, so the next link also counts its own
                    ' full ten seconds.
                    Timer16.Start()
                    Timer15.Stop()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Third link of the relay. It runs the same per-tick steps and, after ten seconds with
    ''' AutomfrmColor checked, hands off to Timer17.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        Try
            ' This keeps the tick period at one second from the second tick onward.
            Timer16.Interval = 1000
            tval = tval + 1000
            Dim r As Random = New Random(Guid.NewGuid().GetHashCode())
            ' The pick is written to the Menu label and read back from it by the branches, so
            ' changing the range here also means adding or removing branches below.
            My.Forms.Menu.rlab1.Text = r.Next(1, 17)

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
                ' The option 10 branch again depends on PLAYLISTCOLOR being visible.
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
            ' While AutomfrmColor stays unchecked, this link keeps ticking and drawing picks
            ' indefinitely, and tval keeps rising.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    automcolorchng()
                    tval = 0
                    ' The hand-off order is kept: call automcolorchng, clear the counter, start
                    ' Timer17, then stop this timer.
                    Timer17.Start()
                    Timer16.Stop()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fourth link of the relay. It is identical to the earlier links apart from its hand-off,
    ''' which starts Timer18.
    ''' </summary>
    Private Sub Timer17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer17.Tick
        Try
            Timer17.Interval = 1000
            tval = tval + 1000
            ' A fresh Guid-seeded Random is made for this tick's pick.
            Dim r As Random = New Random(Guid.NewGuid().GetHashCode())
            My.Forms.Menu.rlab1.Text = r.Next(1, 17)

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
            ' The hand-off needs both ten elapsed seconds and a checked AutomfrmColor. Either
            ' condition alone does nothing.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    automcolorchng()
                    tval = 0
                    ' Clearing tval before this start means Timer18 begins its ten-second count
                    ' from zero.
                    Timer18.Start()
                    Timer17.Stop()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fifth link of the relay. After ten seconds with AutomfrmColor checked, it hands off to
    ''' Timer19 using the same steps as the earlier links.
    ''' </summary>
    Private Sub Timer18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer18.Tick
        Try
            Timer18.Interval = 1000
            tval = tval + 1000
            Dim r As Random = New Random(Guid.NewGuid().GetHashCode())
            ' The pick goes into the Menu label as text. Only the sixteen strings "1" to "16"
            ' match a branch below.
            My.Forms.Menu.rlab1.Text = r.Next(1, 17)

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
            ' The same shared counter test applies here. If the box was unchecked and then
            ' checked, the next tick passes at once because tval is already over 10000.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    automcolorchng()
                    tval = 0
                    ' Timer19 is started after tval is cleared, continuing the relay past the five
                    ' timers handled here.
                    Timer19.Start()
                    Timer18.Stop()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class

' Five timer handlers form a chain that, while the AutomfrmColor box is checked, calls
' automcolorchng about every ten seconds and passes control from one timer to the next. Each tick
' adds 1000 to the shared counter tval, draws a random number from 1 to 16, shows it in rlab1 on
' the Menu form and, if the matching picture control is visible, stores that number as the tag in
' PicOptionColor. Once tval reaches 10000 with the box checked, the handler calls automcolorchng,
' zeroes tval, starts the next timer and stops itself, so Timer9 leads to Timer10 and on through
' Timer14. Timer10 also calls framechange at its handoff. Option Compare Text makes the string
' tests below use text comparison rather than binary comparison.
Option Compare Text

Imports System
Imports System.Data.OleDb
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Drawing.Imaging
Imports System.Drawing.Printing


Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that a Handles clause can bind its Tick event; Timer13 starts it when
    ''' its own ten ticks are done.
    ''' </summary>
    Friend WithEvents Timer14 As System.Windows.Forms.Timer


    ''' <summary>
    ''' Tick handler for Timer9, whose handoff starts Timer10; every handler in this chain follows
    ''' the same order: count, pick, tag, then maybe hand off.
    ''' </summary>
    Private Sub Timer9_Tick(sender As Object, e As EventArgs) Handles Timer9.Tick

        ' The empty Catch ends a failing tick silently; because the handoff steps come last, a
        ' failure in automcolorchng leaves tval unreset and Timer9 still running, so the next tick
        ' simply tries the handoff again.
        Try

            ' Resetting Interval on every tick means only the first tick waits for whatever
            ' interval the timer was started with; every later tick comes 1000 ms after the
            ' previous one.
            Timer9.Interval = 1000
            ' tval is shared by all five handlers and is only zeroed at a handoff; starting from 0
            ' it reads 1000 after the first tick and 10000 after the tenth.
            tval = tval + 1000

            ' A new Random each tick is seeded from a Guid, so successive ticks get different seeds.
            Dim r As New Random(Guid.NewGuid().GetHashCode())

            Dim rno As Integer
            ' Random.Next excludes its upper bound, so rno is 1 to 16, one value for each branch
            ' below.
            rno = r.Next(1, 17)
            ' Assigning the Integer to Text stores its decimal string, so the branches below test
            ' the label's text ("1" to "16") rather than rno itself.
            My.Forms.Menu.rlab1.Text = rno


            ' If the chosen control is hidden, PicOptionColor keeps its earlier tag; for example,
            ' picks of 3 (visible) then 7 (hidden) leave the tag at "3".
            If (My.Forms.Menu.rlab1.Text = "1") Then

                If CreatePic1.Visible = True Then

                    PicOptionColor.Text = "1" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "2") Then

                If CreatePic2.Visible = True Then

                    PicOptionColor.Text = "2" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "3") Then


                If CreatePic3.Visible = True Then

                    PicOptionColor.Text = "3" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "4") Then


                If CreatePic4.Visible = True Then

                    PicOptionColor.Text = "4" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "5") Then


                If CreatePic5.Visible = True Then

                    PicOptionColor.Text = "5" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "6") Then


                If CreatePic6.Visible = True Then

                    PicOptionColor.Text = "6" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "7") Then


                If CreatePic7.Visible = True Then

                    PicOptionColor.Text = "7" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "8") Then


                If CreatePic8.Visible = True Then

                    PicOptionColor.Text = "8" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "9") Then


                If CreatePic9.Visible = True Then

                    PicOptionColor.Text = "9" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "10") Then


                ' Number 10 tests PLAYLISTCOLOR rather than a CreatePic control, yet the tag
                ' written is still "10".
                If PLAYLISTCOLOR.Visible = True Then

                    PicOptionColor.Text = "10" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "11") Then


                If CreatePic11.Visible = True Then

                    PicOptionColor.Text = "11" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "12") Then


                If CreatePic12.Visible = True Then

                    PicOptionColor.Text = "12" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "13") Then


                If CreatePic13.Visible = True Then

                    PicOptionColor.Text = "13" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "14") Then


                If CreatePic14.Visible = True Then

                    PicOptionColor.Text = "14" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "15") Then


                If CreatePic15.Visible = True Then

                    PicOptionColor.Text = "15" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "16") Then


                If CreatePic16.Visible = True Then

                    PicOptionColor.Text = "16" ' tag for selected pic
                End If

            End If


            ' With the box unchecked, tval keeps growing past 10000 and this test repeats every
            ' tick, so checking the box later hands off on the very next tick.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then

                    ' automcolorchng runs while PicOptionColor still holds the last tag set during
                    ' this timer's ticks.
                    automcolorchng()
                    ' Zeroing tval gives the next timer a fresh ten-tick count; if it were not
                    ' reset, the next handler would pass 10000 on its first tick.
                    tval = 0
                    ' A Windows Forms timer raises Tick on the UI thread, so Timer10 cannot tick
                    ' until this handler returns, and starting it before stopping Timer9 does not
                    ' race.
                    Timer10.Start()
                    Timer9.Stop()
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as Timer9's handler, but its handoff starts Timer11 and then also calls
    ''' framechange.
    ''' </summary>
    Private Sub Timer10_Tick(sender As Object, e As EventArgs) Handles Timer10.Tick

        Try

            ' As in Timer9, only the first tick after Start uses the original interval; from then
            ' on ticks are 1000 ms apart.
            Timer10.Interval = 1000
            tval = tval + 1000

            Dim r As New Random(Guid.NewGuid().GetHashCode())

            Dim rno As Integer
            ' Each tick draws independently, so the same number can come up on consecutive ticks
            ' and simply rewrites the same tag.
            rno = r.Next(1, 17)
            ' The Menu form's label is the channel between the draw and the branch tests, so the
            ' number shown there is the one tested on this tick.
            My.Forms.Menu.rlab1.Text = rno


            If (My.Forms.Menu.rlab1.Text = "1") Then

                If CreatePic1.Visible = True Then

                    PicOptionColor.Text = "1" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "2") Then

                If CreatePic2.Visible = True Then

                    PicOptionColor.Text = "2" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "3") Then


                If CreatePic3.Visible = True Then

                    PicOptionColor.Text = "3" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "4") Then


                If CreatePic4.Visible = True Then

                    PicOptionColor.Text = "4" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "5") Then


                If CreatePic5.Visible = True Then

                    PicOptionColor.Text = "5" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "6") Then


                If CreatePic6.Visible = True Then

                    PicOptionColor.Text = "6" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "7") Then


                If CreatePic7.Visible = True Then

                    PicOptionColor.Text = "7" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "8") Then


                If CreatePic8.Visible = True Then

                    PicOptionColor.Text = "8" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "9") Then


                If CreatePic9.Visible = True Then

                    PicOptionColor.Text = "9" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "10") Then


                ' As in every handler here, number 10 checks PLAYLISTCOLOR's visibility.
                If PLAYLISTCOLOR.Visible = True Then

                    PicOptionColor.Text = "10" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "11") Then


                If CreatePic11.Visible = True Then

                    PicOptionColor.Text = "11" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "12") Then


                If CreatePic12.Visible = True Then

                    PicOptionColor.Text = "12" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "13") Then


                If CreatePic13.Visible = True Then

                    PicOptionColor.Text = "13" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "14") Then


                If CreatePic14.Visible = True Then

                    PicOptionColor.Text = "14" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "15") Then


                If CreatePic15.Visible = True Then

                    PicOptionColor.Text = "15" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "16") Then


                If CreatePic16.Visible = True Then

                    PicOptionColor.Text = "16" ' tag for selected pic
                End If

            End If


            ' Ten ticks of 1000 ms after Timer9's handoff reset tval, this test first passes; with
            ' the box checked that is about ten seconds per link.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then

                    automcolorchng()
                    tval = 0
                    Timer11.Start()
                    Timer10.Stop()
                    ' framechange runs after Timer11 has started and Timer10 has stopped, so an
                    ' exception from it is swallowed by the Catch but the handoff has already
                    ' taken effect.
                    framechange()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for Timer11, whose handoff starts Timer12; apart from that target it repeats
    ''' Timer9's steps.
    ''' </summary>
    Private Sub Timer11_Tick(sender As Object, e As EventArgs) Handles Timer11.Tick

        Try

            Timer11.Interval = 1000
            ' If automcolorchng threw during the previous handoff, Timer10 would still be running
            ' and tval would not have been reset, so this counter only starts from zero after a
            ' handoff that succeeded.
            tval = tval + 1000

            Dim r As New Random(Guid.NewGuid().GetHashCode())

            Dim rno As Integer
            ' Each branch below is reached only when the label text equals that number, so at most
            ' one tag write happens per tick.
            rno = r.Next(1, 17)
            My.Forms.Menu.rlab1.Text = rno


            ' Because only visible controls are tagged, if none of the sixteen targets is visible,
            ' PicOptionColor is never changed by this chain.
            If (My.Forms.Menu.rlab1.Text = "1") Then

                If CreatePic1.Visible = True Then

                    PicOptionColor.Text = "1" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "2") Then

                If CreatePic2.Visible = True Then

                    PicOptionColor.Text = "2" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "3") Then


                If CreatePic3.Visible = True Then

                    PicOptionColor.Text = "3" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "4") Then


                If CreatePic4.Visible = True Then

                    PicOptionColor.Text = "4" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "5") Then


                If CreatePic5.Visible = True Then

                    PicOptionColor.Text = "5" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "6") Then


                If CreatePic6.Visible = True Then

                    PicOptionColor.Text = "6" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "7") Then


                If CreatePic7.Visible = True Then

                    PicOptionColor.Text = "7" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "8") Then


                If CreatePic8.Visible = True Then

                    PicOptionColor.Text = "8" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "9") Then


                If CreatePic9.Visible = True Then

                    PicOptionColor.Text = "9" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "10") Then


                If PLAYLISTCOLOR.Visible = True Then

                    PicOptionColor.Text = "10" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "11") Then


                If CreatePic11.Visible = True Then

                    PicOptionColor.Text = "11" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "12") Then


                If CreatePic12.Visible = True Then

                    PicOptionColor.Text = "12" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "13") Then


                If CreatePic13.Visible = True Then

                    PicOptionColor.Text = "13" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "14") Then


                If CreatePic14.Visible = True Then

                    PicOptionColor.Text = "14" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "15") Then


                If CreatePic15.Visible = True Then

                    PicOptionColor.Text = "15" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "16") Then


                If CreatePic16.Visible = True Then

                    PicOptionColor.Text = "16" ' tag for selected pic
                End If

            End If

            ' Example: if Timer11 was started with a 1000 ms interval, tval reads 10000 on the
            ' tenth tick, about ten seconds after Timer10 stopped.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then

                    automcolorchng()
                    tval = 0
                    ' Timer12 is started here and Timer11 stopped, so Timer11's handler does
                    ' nothing more until something starts Timer11 again.
                    Timer12.Start()
                    Timer11.Stop()

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for Timer12, whose handoff starts Timer13; it shares the same counter, label and tag
    ''' as the other links.
    ''' </summary>
    Private Sub Timer12_Tick(sender As Object, e As EventArgs) Handles Timer12.Tick

        Try

            Timer12.Interval = 1000
            ' An unchecked box stalls the chain on whichever timer currently holds it, with tval
            ' rising by 1000 every tick.
            tval = tval + 1000

            Dim r As New Random(Guid.NewGuid().GetHashCode())

            Dim rno As Integer
            ' The draw, label write and tag update happen on every tick whether or not
            ' AutomfrmColor is checked; only the handoff depends on the box.
            rno = r.Next(1, 17)
            My.Forms.Menu.rlab1.Text = rno


            ' With Option Compare Text these tests compare as text, though the label only ever
            ' holds digits here.
            If (My.Forms.Menu.rlab1.Text = "1") Then

                If CreatePic1.Visible = True Then

                    PicOptionColor.Text = "1" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "2") Then

                If CreatePic2.Visible = True Then

                    PicOptionColor.Text = "2" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "3") Then


                If CreatePic3.Visible = True Then

                    PicOptionColor.Text = "3" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "4") Then


                If CreatePic4.Visible = True Then

                    PicOptionColor.Text = "4" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "5") Then


                If CreatePic5.Visible = True Then

                    PicOptionColor.Text = "5" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "6") Then


                If CreatePic6.Visible = True Then

                    PicOptionColor.Text = "6" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "7") Then


                If CreatePic7.Visible = True Then

                    PicOptionColor.Text = "7" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "8") Then


                If CreatePic8.Visible = True Then

                    PicOptionColor.Text = "8" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "9") Then


                If CreatePic9.Visible = True Then

                    PicOptionColor.Text = "9" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "10") Then


                If PLAYLISTCOLOR.Visible = True Then

                    PicOptionColor.Text = "10" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "11") Then


                If CreatePic11.Visible = True Then

                    PicOptionColor.Text = "11" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "12") Then


                If CreatePic12.Visible = True Then

                    PicOptionColor.Text = "12" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "13") Then


                If CreatePic13.Visible = True Then

                    PicOptionColor.Text = "13" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "14") Then


                If CreatePic14.Visible = True Then

                    PicOptionColor.Text = "14" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "15") Then


                If CreatePic15.Visible = True Then

                    PicOptionColor.Text = "15" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "16") Then


                If CreatePic16.Visible = True Then

                    PicOptionColor.Text = "16" ' tag for selected pic
                End If

            End If

            ' The test is >= rather than =, so a tval already past 10000 still triggers the
            ' handoff as soon as the box is checked.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then

                    automcolorchng()
                    tval = 0
                    ' Starting Timer13 passes the chain on; its handler will be the one to raise
                    ' tval from zero.
                    Timer13.Start()
                    Timer12.Stop()
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for Timer13, whose handoff starts Timer14, the timer declared at the top of this
    ''' class.
    ''' </summary>
    Private Sub Timer13_Tick(sender As Object, e As EventArgs) Handles Timer13.Tick

        Try

            Timer13.Interval = 1000
            tval = tval + 1000

            ' The Guid-based seed is drawn fresh every tick, so no Random instance is kept between
            ' ticks or shared across the handlers.
            Dim r As New Random(Guid.NewGuid().GetHashCode())

            Dim rno As Integer
            rno = r.Next(1, 17)
            ' The label shows the new draw even when the matching control is hidden and no tag is
            ' written.
            My.Forms.Menu.rlab1.Text = rno


            If (My.Forms.Menu.rlab1.Text = "1") Then

                If CreatePic1.Visible = True Then

                    PicOptionColor.Text = "1" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "2") Then

                If CreatePic2.Visible = True Then

                    PicOptionColor.Text = "2" ' tag for selected pic
                End If
            ElseIf (My.Forms.Menu.rlab1.Text = "3") Then


                If CreatePic3.Visible = True Then

                    PicOptionColor.Text = "3" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "4") Then


                If CreatePic4.Visible = True Then

                    PicOptionColor.Text = "4" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "5") Then


                If CreatePic5.Visible = True Then

                    PicOptionColor.Text = "5" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "6") Then


                If CreatePic6.Visible = True Then

                    PicOptionColor.Text = "6" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "7") Then


                If CreatePic7.Visible = True Then

                    PicOptionColor.Text = "7" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "8") Then


                If CreatePic8.Visible = True Then

                    PicOptionColor.Text = "8" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "9") Then


                If CreatePic9.Visible = True Then

                    PicOptionColor.Text = "9" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "10") Then


                ' Number 10 again depends on PLAYLISTCOLOR, so that control's visibility decides
                ' whether "10" can be tagged.
                If PLAYLISTCOLOR.Visible = True Then

                    PicOptionColor.Text = "10" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "11") Then


                If CreatePic11.Visible = True Then

                    PicOptionColor.Text = "11" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "12") Then


                If CreatePic12.Visible = True Then

                    PicOptionColor.Text = "12" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "13") Then


                If CreatePic13.Visible = True Then

                    PicOptionColor.Text = "13" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "14") Then


                If CreatePic14.Visible = True Then

                    PicOptionColor.Text = "14" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "15") Then


                If CreatePic15.Visible = True Then

                    PicOptionColor.Text = "15" ' tag for selected pic
                End If

            ElseIf (My.Forms.Menu.rlab1.Text = "16") Then


                If CreatePic16.Visible = True Then

                    PicOptionColor.Text = "16" ' tag for selected pic
                End If
            End If


            ' The same ten-tick threshold applies here, so with the box checked each of the five
            ' links holds the chain for about ten seconds.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then

                    automcolorchng()
                    tval = 0
                    ' Timer14 takes over from here, with tval already zeroed for its count.
                    Timer14.Start()
                    ' Stopping Timer13 after Timer14 has started leaves the chain running on
                    ' Timer14 from this point.
                    Timer13.Stop()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class

' Four timer handlers run the form's automatic frame colour change. Each handler ticks once a
' second and adds 1000 to the shared counter tval. When tval reaches 10000 and AutomfrmColor is
' checked, the handler calls automcolorchng and resets tval. Timer5 then keeps running, while
' Timer6, Timer7 and Timer8 each start the next timer and stop themselves, so control passes from
' Timer6 to Timer7 to Timer8 to Timer9. Between changes, Timer6 to Timer8 draw a random number on
' every tick, put it in rlab1 on the Menu form, and copy it to PicOptionColor when the control
' paired with that number is visible. Exceptions inside a tick are swallowed, so the next tick
' simply runs again.
Option Compare Text
Imports System.Net.Mail
Imports System.Threading
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Elapsed milliseconds since the last colour change, shared by every handler here. It is reset
    ''' only after a change fires, so while the checkbox is unchecked it keeps climbing. The change
    ''' then fires on the first tick after the box is checked again. If two of these timers run at
    ''' the same time, both add to it, and the 10000 mark comes in fewer ticks of each.
    ''' </summary>
    Dim tval As Integer

    ''' <summary>
    ''' Repeats the colour change every ten ticks for as long as the box stays checked, without
    ''' handing off to another timer.
    ''' </summary>
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        Try
            ' Setting the interval inside the tick makes ticks after the first one come once a
            ' second, whatever interval the timer started with. This keeps each 1000 added to tval
            ' in step with real time.
            Timer5.Interval = 1000
            ' Starting from tval = 0, ten ticks give 10 × 1000 = 10000, which is the threshold
            ' tested next.
            tval = tval + 1000
            ' The test is >= rather than =, so a counter that overshot while the box was
            ' unchecked, or that another timer pushed past 10000, still triggers.
            If tval >= 10000 Then

                ' With the box unchecked, both the change and the reset are skipped, and tval
                ' carries on growing.
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    ' The change runs before the reset. If automcolorchng throws, the Catch skips
                    ' the reset and the next tick tries again.
                    automcolorchng()
                    tval = 0
                    ' Timer5 is already running inside its own tick, so this only keeps it
                    ' enabled, and the next ten-second cycle counts up from tval = 0.
                    Timer5.Start()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Picks a random option on every tick and, after ten seconds with the box checked, changes the
    ''' colour and passes control to Timer7.
    ''' </summary>
    Private Sub Timer6_Tick(sender As System.Object, e As System.EventArgs) Handles Timer6.Tick
        Try
            Timer6.Interval = 1000
            tval = tval + 1000
            ' A new Random is built each tick. Seeding it from the hash of a fresh GUID gives each
            ' instance its own sequence, whereas the default clock-based seed can repeat for
            ' instances created close together.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound is exclusive, so this yields 1 through 45. The Integer is
            ' converted to text when stored, so 7 becomes "7", and the branches below compare
            ' against that text. My.Forms.Menu is the Menu form's default instance.
            My.Forms.Menu.rlab1.Text = rnd.Next(1, 46)


            ' Each branch checks the label for one number and copies that number to PicOptionColor
            ' only if the paired control is visible. If the control is hidden, PicOptionColor
            ' keeps its previous value for this tick.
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
                ' Number 10 is paired with PLAYLISTCOLOR rather than a CreatePic control, while 1
                ' to 9 and 11 to 26 use the CreatePic control with the same number.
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
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                If CreatePic17.Visible = True Then
                    PicOptionColor.Text = "17"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                If CreatePic18.Visible = True Then
                    PicOptionColor.Text = "18"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                If CreatePic19.Visible = True Then
                    PicOptionColor.Text = "19"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                If CreatePic20.Visible = True Then
                    PicOptionColor.Text = "20"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                If CreatePic21.Visible = True Then
                    PicOptionColor.Text = "21"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                If CreatePic22.Visible = True Then
                    PicOptionColor.Text = "22"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                If CreatePic23.Visible = True Then
                    PicOptionColor.Text = "23"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                If CreatePic24.Visible = True Then
                    PicOptionColor.Text = "24"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                If CreatePic25.Visible = True Then
                    PicOptionColor.Text = "25"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                If CreatePic26.Visible = True Then
                    PicOptionColor.Text = "26"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                ' From 27 onward the numbers map to named controls on this form, one per branch,
                ' in the order written here.
                If FOOD.Visible = True Then
                    PicOptionColor.Text = "27"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                If NEWS.Visible = True Then
                    PicOptionColor.Text = "28"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                If ANIMALS.Visible = True Then
                    PicOptionColor.Text = "29"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                If Msg.Visible = True Then
                    PicOptionColor.Text = "30"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                If ViewSelector.Visible = True Then
                    PicOptionColor.Text = "31"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                If BIBLE.Visible = True Then
                    PicOptionColor.Text = "32"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                If TimeConfig.Visible = True Then
                    PicOptionColor.Text = "33"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                If EDUCATION.Visible = True Then
                    PicOptionColor.Text = "34"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                If SPORTS.Visible = True Then
                    PicOptionColor.Text = "35"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                If REVERSEPLAYER.Visible = True Then
                    PicOptionColor.Text = "36"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                If FOWARDPLAYER.Visible = True Then
                    PicOptionColor.Text = "37"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                If STOPLAYER.Visible = True Then
                    PicOptionColor.Text = "38"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                If PLAY.Visible = True Then
                    PicOptionColor.Text = "39"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                If PelneliaRunner.Visible = True Then
                    PicOptionColor.Text = "40"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                If SocialMedias.Visible = True Then
                    PicOptionColor.Text = "41"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                If VoiceWidget.Visible = True Then
                    PicOptionColor.Text = "42"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                If MediaLinksLogo.Visible = True Then
                    PicOptionColor.Text = "43"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                If AlronexLogo.Visible = True Then
                    PicOptionColor.Text = "44"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                If LornerixLogo.Visible = True Then
                    PicOptionColor.Text = "45"
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                If FaceCMLogo.Visible = True Then
                    PicOptionColor.Text = "46"
                End If
            End If
            ' The threshold is checked after the pick, so the tick that triggers the change has
            ' still updated rlab1 and possibly PicOptionColor.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    ' As in Timer5, the change comes before the reset, so a failure here leaves
                    ' tval at 10000 or more and Timer6 running, and the next tick retries.
                    automcolorchng()
                    tval = 0
                    ' Timer7 is started before Timer6 stops and inherits tval = 0, so it needs ten
                    ' ticks of its own before the next change.
                    Timer7.Start()
                    Timer6.Stop()
                    ' framechange runs once per hand-off, after Timer6 has stopped. Of the
                    ' handlers here, only Timer6 calls it.
                    framechange()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as Timer6, with a narrower random range and no framechange call,
    ''' and hands off to Timer8.
    ''' </summary>
    Private Sub Timer7_Tick(sender As System.Object, e As System.EventArgs) Handles Timer7.Tick
        Try
            Timer7.Interval = 1000
            tval = tval + 1000
            ' As in Timer6, a fresh GUID-seeded Random is made on every tick.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 16) yields 1 through 15, so in this handler PicOptionColor can only receive
            ' one of those values.
            My.Forms.Menu.rlab1.Text = rnd.Next(1, 16)
            ' Each branch copies its number only when the matching control is visible, and
            ' otherwise leaves PicOptionColor unchanged.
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
            ' The same ten-second test as the other handlers. With the box unchecked, tval keeps
            ' growing and Timer7 keeps picking.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    ' If this call throws, Timer7 stays active and does not start Timer8, so the
                    ' hand-off is retried on the next tick.
                    automcolorchng()
                    tval = 0
                    ' Timer8 starts with tval reset to 0, and Timer7 then stops itself so that
                    ' only the next stage keeps counting.
                    Timer8.Start()
                    Timer7.Stop()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Makes the same random picks as Timer7 and, after ten seconds with the box checked, changes
    ''' the colour and passes control to Timer9.
    ''' </summary>
    Private Sub Timer8_Tick(sender As System.Object, e As System.EventArgs) Handles Timer8.Tick
        Try
            Timer8.Interval = 1000
            tval = tval + 1000
            ' A new GUID-seeded Random is created on each tick, as in the other handlers.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            ' This yields 1 through 15, because Next excludes its upper bound.
            My.Forms.Menu.rlab1.Text = rnd.Next(1, 16)
            ' A hidden control for the drawn number leaves PicOptionColor as it was until a later
            ' tick draws a visible one.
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
            ' tval counts up from the reset Timer7 made, so this fires on the tenth Timer8 tick if
            ' the box is checked.
            If tval >= 10000 Then
                If AutomfrmColor.CheckState = CheckState.Checked Then
                    automcolorchng()
                    tval = 0
                    ' Timer9 takes over from tval = 0, and Timer8 stops itself, so this handler
                    ' runs no more ticks unless something starts it again.
                    Timer9.Start()
                    Timer8.Stop()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

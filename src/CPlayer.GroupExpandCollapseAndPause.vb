' Handles the per-deck housekeeping of the player form: automatic track advance for decks 7 and 8,
' sliding the eight PlayerGroup panels open and shut, opening the save-playlist dialogs, and
' pausing and resuming the media players. Most click handlers only flip a pair of buttons and
' enable a Windows Forms timer. That timer's Tick handler then changes one panel height a step at
' a time and disables itself once a bound is crossed. Pause and resume keep a deck's inline
' buttons and the matching floating player form's buttons in the same state. Many handlers wrap
' their body in an empty Catch, so a failure leaves the controls as they were and shows no
' message.
Option Compare Text
Imports System.IO.Compression
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Net.HttpWebRequest
Imports System.Drawing.Drawing2D
Imports WMPLib
Imports AxShockwaveFlashObjects

Partial Public Class CPlayer

    ''' <summary>
    ''' Polled by Timer48. It starts Timer31, stops itself, unloads deck 7 and moves deck 7's list
    ''' selection on. This happens at once when no seconds are entered, or once the number in
    ''' PlayStime8 is at or below the entered seconds with FadeOutInScnds checked. Deck 7 uses the
    ''' 6-numbered auto-volume checkbox and slider.
    ''' </summary>
    Sub Timer48_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer48.Tick

        ' CDbl throws on text that is not a number, such as an empty PlayStime8 or letters in
        ' either box. The outer empty Catch swallows that, Timer48 stays enabled, and the test is
        ' simply retried on the next tick.
        Try
            ' An empty seconds box skips the time test: the advance happens on the first tick,
            ' whatever PlayStime8 or the fade checkbox hold.
            If UserInputSeconds2.Text = "" Then
                ' Timer31 is started and Timer48 stopped before the inner Try, so this hand-off
                ' happens once even if the deck 7 clean-up below throws.
                Timer31.Start()
                Timer48.Stop()
                ' The Catch repeats the same steps from the top. If a step throws partway, the
                ' earlier steps run a second time and the rest get a second attempt. A second
                ' throw falls through to the outer empty Catch.
                Try
                    Timer13.Stop()
                    Timer19.Stop()
                    ' Setting the Windows Media Player URL to an empty string unloads the current
                    ' media, so deck 7 stops playing.
                    cmplayer7.URL = ""
                    ' Shows the play button and hides the pause button so deck 7's buttons match
                    ' an unloaded player.
                    playselec7.Visible = True
                    Pause7.Visible = False
                    ' With the auto-volume box checked, TrackBar6 is put back to 100 before the
                    ' next list entry is selected.
                    If CheckBoxPly6AutVol.CheckState = CheckState.Checked Then
                        TrackBar6.Value = 100
                    End If
                    ' Steps the selection forward with wrap-around. With 5 items, index 2 becomes
                    ' 3, while index 4 gives 4 + 1 = 5, which is not below 5, so the Else goes
                    ' back to 0. With no selection (-1) and items present, -1 + 1 = 0 is below the
                    ' count, so the first item is chosen.
                    If ChordsDJList7.SelectedIndex + 1 < ChordsDJList7.Items.Count Then
                        ChordsDJList7.SelectedIndex += 1
                    Else
                        ' The string "0" becomes the Integer 0 through Visual Basic's implicit
                        ' conversion. On an empty list, -1 + 1 = 0 is not below a count of 0, so
                        ' this branch is the one taken.
                        ChordsDJList7.SelectedIndex = "0"
                    End If
                Catch
                    Timer13.Stop()
                    Timer19.Stop()
                    cmplayer7.URL = ""
                    playselec7.Visible = True
                    Pause7.Visible = False
                    If CheckBoxPly6AutVol.CheckState = CheckState.Checked Then
                        TrackBar6.Value = 100
                    End If
                    If ChordsDJList7.SelectedIndex + 1 < ChordsDJList7.Items.Count Then
                        ChordsDJList7.SelectedIndex += 1
                    Else
                        ChordsDJList7.SelectedIndex = "0"
                    End If

                End Try


            ElseIf CDbl(PlayStime8.Text) <= CDbl(UserInputSeconds2.Text) AndAlso FadeOutInScnds.CheckState = CheckState.Checked Then
                ' Same hand-off as the empty-box branch. It is reached only when the seconds box
                ' holds a number, PlayStime8 is at or below it and FadeOutInScnds is checked. With
                ' 10 entered, a value of 9.5 triggers it and 10.5 does not. With the fade box
                ' unchecked the tick does nothing and Timer48 keeps polling.
                Timer31.Start()
                Timer48.Stop()
                Try
                    Timer13.Stop()
                    Timer19.Stop()
                    cmplayer7.URL = ""
                    playselec7.Visible = True
                    Pause7.Visible = False
                    If CheckBoxPly6AutVol.CheckState = CheckState.Checked Then
                        TrackBar6.Value = 100
                    End If
                    If ChordsDJList7.SelectedIndex + 1 < ChordsDJList7.Items.Count Then
                        ChordsDJList7.SelectedIndex += 1
                    Else
                        ChordsDJList7.SelectedIndex = "0"
                    End If
                Catch
                    Timer13.Stop()
                    Timer19.Stop()
                    cmplayer7.URL = ""
                    playselec7.Visible = True
                    Pause7.Visible = False
                    If CheckBoxPly6AutVol.CheckState = CheckState.Checked Then
                        TrackBar6.Value = 100
                    End If
                    If ChordsDJList7.SelectedIndex + 1 < ChordsDJList7.Items.Count Then
                        ChordsDJList7.SelectedIndex += 1
                    Else
                        ChordsDJList7.SelectedIndex = "0"
                    End If

                End Try


            End If
        Catch

        End Try


    End Sub

    ''' <summary>
    ''' The same advance for deck 8, using Timer32, Timer14, Timer20 and the 7-numbered checkbox and
    ''' slider. Its timed branch reads PlayStime, the time left on deck 1 that takes over from deck
    ''' 8, and also requires FadeOutInScnds to be checked.
    ''' </summary>
    Sub Timer49_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer49.Tick

        ' As in Timer48_Tick, a non-numeric value in PlayStime or the seconds box throws inside
        ' CDbl. The outer Catch then leaves Timer49 running for another try.
        Try
            If UserInputSeconds2.Text = "" Then
                ' Timer32 is started and Timer49 stopped ahead of the inner Try, so both change
                ' once even when the deck 8 clean-up fails and is retried in the Catch.
                Timer32.Start()
                Timer49.Stop()
                Try
                    Timer14.Stop()
                    Timer20.Stop()
                    cmplayer8.URL = ""
                    playselec8.Visible = True
                    Pause8.Visible = False
                    If CheckBoxPly7AutVol.CheckState = CheckState.Checked Then
                        TrackBar7.Value = 100
                    End If
                    ' Wraps to the first entry after the last one: with 3 items, index 2 gives 2 +
                    ' 1 = 3, which is not below 3, so the selection returns to 0.
                    If ChordsDJList8.SelectedIndex + 1 < ChordsDJList8.Items.Count Then
                        ChordsDJList8.SelectedIndex += 1
                    Else
                        ChordsDJList8.SelectedIndex = "0"
                    End If
                Catch
                    Timer14.Stop()
                    Timer20.Stop()
                    cmplayer8.URL = ""
                    playselec8.Visible = True
                    Pause8.Visible = False
                    If CheckBoxPly7AutVol.CheckState = CheckState.Checked Then
                        TrackBar7.Value = 100
                    End If
                    If ChordsDJList8.SelectedIndex + 1 < ChordsDJList8.Items.Count Then
                        ChordsDJList8.SelectedIndex += 1
                    Else
                        ChordsDJList8.SelectedIndex = "0"
                    End If

                End Try

            ElseIf CDbl(PlayStime.Text) <= CDbl(UserInputSeconds2.Text) AndAlso FadeOutInScnds.CheckState = CheckState.Checked Then

                ' With 8 seconds entered, a PlayStime of 7 passes the test and 12 does not, so
                ' Timer49 keeps ticking until the value falls far enough.
                Timer32.Start()
                Timer49.Stop()
                Try
                    Timer14.Stop()
                    Timer20.Stop()
                    cmplayer8.URL = ""
                    playselec8.Visible = True
                    Pause8.Visible = False
                    If CheckBoxPly7AutVol.CheckState = CheckState.Checked Then
                        TrackBar7.Value = 100
                    End If
                    If ChordsDJList8.SelectedIndex + 1 < ChordsDJList8.Items.Count Then
                        ChordsDJList8.SelectedIndex += 1
                    Else
                        ChordsDJList8.SelectedIndex = "0"
                    End If
                Catch
                    Timer14.Stop()
                    Timer20.Stop()
                    cmplayer8.URL = ""
                    playselec8.Visible = True
                    Pause8.Visible = False
                    If CheckBoxPly7AutVol.CheckState = CheckState.Checked Then
                        TrackBar7.Value = 100
                    End If
                    If ChordsDJList8.SelectedIndex + 1 < ChordsDJList8.Items.Count Then
                        ChordsDJList8.SelectedIndex += 1
                    Else
                        ChordsDJList8.SelectedIndex = "0"
                    End If

                End Try

            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' The click changes nothing itself except enabling Timer334. The remaining work runs on the UI
    ''' thread when that timer ticks.
    ''' </summary>
    Public Sub RemoveAllSelec2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec2.Click
        Try

            Timer334.Enabled = True

        Catch

        End Try


    End Sub
    ''' <summary>
    ''' Like RemoveAllSelec2_Click, the handlers for lists 3 to 8 only enable Timer335 to Timer340
    ''' in turn. Setting Enabled on a timer that is already running leaves it running.
    ''' </summary>
    Public Sub RemoveAllSelec3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec3.Click
        Try

            Timer335.Enabled = True
        Catch

        End Try


    End Sub
    Public Sub RemoveAllSelec4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec4.Click
        Try

            Timer336.Enabled = True

        Catch

        End Try


    End Sub
    Public Sub RemoveAllSelec5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec5.Click
        Try

            Timer337.Enabled = True

        Catch

        End Try


    End Sub
    Public Sub RemoveAllSelec6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec6.Click
        Try

            Timer338.Enabled = True


        Catch

        End Try


    End Sub
    Public Sub RemoveAllSelec7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec7.Click
        Try

            Timer339.Enabled = True

        Catch

        End Try


    End Sub
    Public Sub RemoveAllSelec8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec8.Click
        Try

            Timer340.Enabled = True

        Catch

        End Try


    End Sub
    ''' <summary>
    ''' Expand for group 1. It swaps the down button for the up button and lets Timer50 grow
    ''' PlayerGroup1 over several ticks instead of resizing it at once.
    ''' </summary>
    Sub PictureBox2_Click_6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown.Click
        Try
            Groupdown.Visible = False
            Timer50.Enabled = True
            GroupUp.Visible = True
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Grows PlayerGroup1 by 3 pixels a tick until it is at least 195. From 38, 52 steps reach 194
    ''' and the 53rd gives 197, which passes the test and disables the timer. Unless the control
    ''' limits its own height, the panel ends 2 pixels past 195.
    ''' </summary>
    Sub Timer50_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer50.Tick
        Try
            ' A height of exactly 195 skips both the step and the disabling, so the timer stays
            ' enabled and each later tick does nothing.
            If PlayerGroup1.Height <> 195 Then
                PlayerGroup1.Height += 3
                If PlayerGroup1.Height >= 195 Then
                    Timer50.Enabled = False
                End If
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Collapse for group 1. If the inner playergrpcontrls panel is at any height but 38, its
    ''' search buttons are swapped back and Timer89 is enabled first, so Timer89 and Timer51 then
    ''' tick side by side. Unlike the GroupUp handlers for groups 2 to 8, no timer is disabled here.
    ''' </summary>
    Sub PictureBox1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If playergrpcontrls.Height <> 38 Then
                songsearcherup.Visible = False
                Timer89.Enabled = True
                songsearch.Visible = True
            End If

            GroupUp.Visible = False
            Timer51.Enabled = True
            Groupdown.Visible = True
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Shrinks PlayerGroup1 by 1 pixel per tick, so from 197 it takes 159 ticks to land exactly on
    ''' 38. Groups 2 to 8 step by 2, so this group closes at half their speed. Neither this timer
    ''' nor Timer50 stops the other, so a collapse started mid-expand leaves both changing the
    ''' height on each tick.
    ''' </summary>
    Sub Timer51_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer51.Tick
        Try
            PlayerGroup1.Height -= 1
            If PlayerGroup1.Height <= 38 Then
                Timer51.Enabled = False
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Groups 2 to 8 follow group 1. Each Groupdown click hides itself, shows its GroupUp and
    ''' enables the even-numbered timer, Timer52 to Timer64, that grows the matching PlayerGroup.
    ''' </summary>
    Sub Groupdown2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown2.Click
        Try
            Groupdown2.Visible = False
            Timer52.Enabled = True
            GroupUp2.Visible = True
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Unlike Groupdown2_Click, the handlers for groups 3 to 8 have no Try block, so an exception
    ''' raised in them is not caught here.
    ''' </summary>
    Sub Groupdown3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown3.Click
        Groupdown3.Visible = False
        Timer54.Enabled = True
        GroupUp3.Visible = True
    End Sub
    Sub Groupdown4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown4.Click
        Groupdown4.Visible = False
        Timer56.Enabled = True
        GroupUp4.Visible = True
    End Sub
    Sub Groupdown5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown5.Click
        Groupdown5.Visible = False
        Timer58.Enabled = True
        GroupUp5.Visible = True
    End Sub
    Sub Groupdown6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown6.Click
        Groupdown6.Visible = False
        Timer60.Enabled = True
        GroupUp6.Visible = True
    End Sub
    Sub Groupdown7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown7.Click
        Groupdown7.Visible = False
        Timer62.Enabled = True
        GroupUp7.Visible = True
    End Sub
    Sub Groupdown8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown8.Click
        Groupdown8.Visible = False
        Timer64.Enabled = True
        GroupUp8.Visible = True

    End Sub
    ''' <summary>
    ''' Collapse for group 2. When the inner playergrpcontrls2 panel is not at 38, it disables
    ''' Timer82 before enabling Timer90, so after this click only Timer90 of that pair is on.
    ''' </summary>
    Sub GroupUp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp2.Click
        Try
            If playergrpcontrls2.Height <> 38 Then
                songsearcherup2.Visible = False
                Timer82.Enabled = False
                Timer90.Enabled = True
                songsearch2.Visible = True
            End If

            ' The button swap and Timer53 run in either case, whether or not the inner panel
            ' needed closing.
            GroupUp2.Visible = False
            Timer53.Enabled = True
            Groupdown2.Visible = True

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Groups 3 to 8 repeat GroupUp2_Click with their own controls. Timer83 to Timer88 are
    ''' disabled, Timer91 to Timer96 are enabled, and the odd timers Timer55 to Timer65 shrink each
    ''' group.
    ''' </summary>
    Sub GroupUp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp3.Click
        Try
            If playergrpcontrls3.Height <> 38 Then
                songsearcherup3.Visible = False
                Timer83.Enabled = False
                Timer91.Enabled = True
                songsearch3.Visible = True
            End If

            GroupUp3.Visible = False
            Timer55.Enabled = True
            Groupdown3.Visible = True
        Catch

        End Try

    End Sub
    Sub GroupUp4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp4.Click
        Try
            If playergrpcontrls4.Height <> 38 Then
                songsearcherup4.Visible = False
                Timer84.Enabled = False
                Timer92.Enabled = True
                songsearch4.Visible = True
            End If

            GroupUp4.Visible = False
            Timer57.Enabled = True
            Groupdown4.Visible = True
        Catch

        End Try

    End Sub
    Sub GroupUp5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp5.Click
        Try
            If playergrpcontrls5.Height <> 38 Then
                songsearcherup5.Visible = False
                Timer85.Enabled = False
                Timer93.Enabled = True
                songsearch5.Visible = True
            End If

            GroupUp5.Visible = False
            Timer59.Enabled = True
            Groupdown5.Visible = True
        Catch

        End Try

    End Sub
    Sub GroupUp6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp6.Click
        Try
            If playergrpcontrls6.Height <> 38 Then
                songsearcherup6.Visible = False
                Timer86.Enabled = False
                Timer94.Enabled = True
                songsearch6.Visible = True
            End If

            GroupUp6.Visible = False
            Timer61.Enabled = True
            Groupdown6.Visible = True
        Catch

        End Try

    End Sub
    Sub GroupUp7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp7.Click
        Try
            If playergrpcontrls7.Height <> 38 Then
                songsearcherup7.Visible = False
                Timer87.Enabled = False
                Timer95.Enabled = True
                songsearch7.Visible = True
            End If

            GroupUp7.Visible = False
            Timer63.Enabled = True
            Groupdown7.Visible = True
        Catch

        End Try

    End Sub
    Sub GroupUp8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp8.Click
        Try
            If playergrpcontrls8.Height <> 38 Then
                songsearcherup8.Visible = False
                Timer88.Enabled = False
                Timer96.Enabled = True
                songsearch8.Visible = True
            End If

            GroupUp8.Visible = False
            Timer65.Enabled = True
            Groupdown8.Visible = True
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Same growth as Timer50_Tick for PlayerGroup2: 3 pixels per tick up to at least 195. The
    ''' handlers for groups 3 to 8 below repeat it on their own panel and timer.
    ''' </summary>
    Sub Timer52_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer52.Tick
        Try
            If PlayerGroup2.Height <> 195 Then
                PlayerGroup2.Height += 3
                If PlayerGroup2.Height >= 195 Then
                    Timer52.Enabled = False
                End If
            End If
        Catch

        End Try

    End Sub
    Sub Timer54_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer54.Tick
        Try
            If PlayerGroup3.Height <> 195 Then
                PlayerGroup3.Height += 3
                If PlayerGroup3.Height >= 195 Then
                    Timer54.Enabled = False
                End If
            End If
        Catch

        End Try

    End Sub
    Sub Timer56_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer56.Tick
        Try
            If PlayerGroup4.Height <> 195 Then
                PlayerGroup4.Height += 3
                If PlayerGroup4.Height >= 195 Then
                    Timer56.Enabled = False
                End If
            End If
        Catch

        End Try

    End Sub
    Sub Timer58_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer58.Tick
        Try
            If PlayerGroup5.Height <> 195 Then
                PlayerGroup5.Height += 3
                If PlayerGroup5.Height >= 195 Then
                    Timer58.Enabled = False
                End If
            End If
        Catch

        End Try

    End Sub
    Sub Timer60_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer60.Tick
        Try
            If PlayerGroup6.Height <> 195 Then
                PlayerGroup6.Height += 3
                If PlayerGroup6.Height >= 195 Then
                    Timer60.Enabled = False
                End If
            End If
        Catch

        End Try

    End Sub
    Sub Timer62_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer62.Tick
        Try
            If PlayerGroup7.Height <> 195 Then
                PlayerGroup7.Height += 3
                If PlayerGroup7.Height >= 195 Then
                    Timer62.Enabled = False
                End If
            End If
        Catch

        End Try

    End Sub
    Sub Timer64_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer64.Tick
        Try
            If PlayerGroup8.Height <> 195 Then
                PlayerGroup8.Height += 3
                If PlayerGroup8.Height >= 195 Then
                    Timer64.Enabled = False
                End If
            End If

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Shrinks PlayerGroup2 by 2 pixels per tick. From 197, 79 steps reach 39 and the 80th gives
    ''' 37, which passes the test, so the group ends 1 pixel below 38. These collapse handlers have
    ''' no Try, unlike the growth ones.
    ''' </summary>
    Sub Timer53_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer53.Tick
        PlayerGroup2.Height -= 2
        If PlayerGroup2.Height <= 38 Then
            Timer53.Enabled = False
        End If

    End Sub
    Sub Timer55_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer55.Tick
        PlayerGroup3.Height -= 2
        If PlayerGroup3.Height <= 38 Then
            Timer55.Enabled = False
        End If
    End Sub
    Sub Timer57_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer57.Tick
        PlayerGroup4.Height -= 2
        If PlayerGroup4.Height <= 38 Then
            Timer57.Enabled = False
        End If
    End Sub
    Sub Timer59_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer59.Tick
        PlayerGroup5.Height -= 2
        If PlayerGroup5.Height <= 38 Then
            Timer59.Enabled = False
        End If
    End Sub
    Sub Timer61_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer61.Tick
        PlayerGroup6.Height -= 2
        If PlayerGroup6.Height <= 38 Then
            Timer61.Enabled = False
        End If
    End Sub
    Sub Timer63_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer63.Tick
        PlayerGroup7.Height -= 2
        If PlayerGroup7.Height <= 38 Then
            Timer63.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Group 8 uses the same 2-pixel step and 38 bound as groups 2 to 7.
    ''' </summary>
    Sub Timer65_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer65.Tick
        PlayerGroup8.Height -= 2
        If PlayerGroup8.Height <= 38 Then
            Timer65.Enabled = False
        End If
    End Sub

    ''SAVE PLAY LISTS CMPLAYER 6,7 & 8''''' 
    Sub saveplaylist6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist6.Click

        ' ShowDialog blocks until the dialog closes. Its DialogResult is not read, so this handler
        ' writes nothing itself, whether the user saves or cancels.
        Try
            SaveFileDialog6.ShowDialog()
        Catch

        End Try
    End Sub
    Sub saveplaylist7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist7.Click

        Try
            SaveFileDialog7.ShowDialog()
        Catch

        End Try
    End Sub
    Sub saveplaylist8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist8.Click

        Try
            SaveFileDialog8.ShowDialog()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Bound to Pause1.Click but empty, so clicking Pause1 runs nothing from this handler.
    ''' Unpause_Click_1 below is the same for Unpause1.
    ''' </summary>
    Sub Unpause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause1.Click

    End Sub
    Sub Unpause_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause1.Click

    End Sub
    ''' <summary>
    ''' Resumes deck 2 and flips its inline buttons back to the playing state. It then enables the
    ''' Unpause control on the Menu form, which the handlers for decks 3 to 8 do not touch.
    ''' </summary>
    Sub Unpause2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause2.Click
        Try
            cmplayer2.Ctlcontrols.play()
            Unpause2.Visible = False
            Pause2.Visible = True
            My.Forms.Menu.Unpause.Enabled = True

            ' Reading My.Forms.Player2 creates the default instance if none exists. A new form is
            ' not visible, so in that case the mirror step is skipped. Otherwise only MainPause is
            ' left showing.
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainUnpause.Visible = False
                My.Forms.Player2.MainPlay.Visible = False
                My.Forms.Player2.MainPause.Visible = True
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same resume for decks 3 to 8, but without a Try block, so an exception from play() or a form
    ''' access is not caught here.
    ''' </summary>
    Sub Unpause3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause3.Click
        cmplayer3.Ctlcontrols.play()
        Unpause3.Visible = False
        Pause3.Visible = True

        If My.Forms.Player3.Visible = True Then
            My.Forms.Player3.MainUnpause.Visible = False
            My.Forms.Player3.MainPlay.Visible = False
            My.Forms.Player3.MainPause.Visible = True
        End If
    End Sub
    Sub Unpause4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause4.Click
        cmplayer4.Ctlcontrols.play()
        Unpause4.Visible = False
        Pause4.Visible = True

        If My.Forms.Player4.Visible = True Then
            My.Forms.Player4.MainUnpause.Visible = False
            My.Forms.Player4.MainPlay.Visible = False
            My.Forms.Player4.MainPause.Visible = True
        End If
    End Sub
    Sub Unpause5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause5.Click
        cmplayer5.Ctlcontrols.play()
        Unpause5.Visible = False
        Pause5.Visible = True

        If My.Forms.Player5.Visible = True Then
            My.Forms.Player5.MainUnpause.Visible = False
            My.Forms.Player5.MainPlay.Visible = False
            My.Forms.Player5.MainPause.Visible = True
        End If
    End Sub
    Sub Unpause6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause6.Click
        cmplayer6.Ctlcontrols.play()
        Unpause6.Visible = False
        Pause6.Visible = True
        If My.Forms.Player6.Visible = True Then
            My.Forms.Player6.MainUnpause.Visible = False
            My.Forms.Player6.MainPlay.Visible = False
            My.Forms.Player6.MainPause.Visible = True
        End If
    End Sub
    Sub Unpause7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause7.Click
        cmplayer7.Ctlcontrols.play()
        Unpause7.Visible = False
        Pause7.Visible = True
        If My.Forms.Player7.Visible = True Then
            My.Forms.Player7.MainUnpause.Visible = False
            My.Forms.Player7.MainPlay.Visible = False
            My.Forms.Player7.MainPause.Visible = True
        End If
    End Sub
    Sub Unpause8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unpause8.Click
        cmplayer8.Ctlcontrols.play()
        Unpause8.Visible = False
        Pause8.Visible = True
        ' Deck 8 checks PlayerOcho rather than a My.Forms entry. The button updates are the same
        ' as for the other decks.
        If PlayerOcho.Visible = True Then
            PlayerOcho.MainUnpause.Visible = False
            PlayerOcho.MainPlay.Visible = False
            PlayerOcho.MainPause.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Pauses deck 2 unless its player is stopped. In that state the early exit leaves every button
    ''' unchanged, so Unpause2 is not offered for a stopped deck.
    ''' </summary>
    Sub Pause2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause2.Click
        Try
            If cmplayer2.playState = WMPPlayState.wmppsStopped Then
                Exit Sub
            End If
            ' Only Unpause2 is shown. Pause2.Visible is left as it is, and Unpause2_Click later
            ' hides Unpause2 and shows Pause2 again.
            Unpause2.Visible = True
            cmplayer2.Ctlcontrols.pause()
            ' When the floating form is shown, it is switched to its paused look with only
            ' MainUnpause visible.
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainUnpause.Visible = True
                My.Forms.Player2.MainPlay.Visible = False
                My.Forms.Player2.MainPause.Visible = False
            End If
        Catch

        End Try
    End Sub
    Sub Pause3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause3.Click
        Try
            If cmplayer3.playState = WMPPlayState.wmppsStopped Then
                Exit Sub
            End If
            Unpause3.Visible = True
            cmplayer3.Ctlcontrols.pause()
            If My.Forms.Player3.Visible = True Then
                My.Forms.Player3.MainUnpause.Visible = True
                My.Forms.Player3.MainPlay.Visible = False
                My.Forms.Player3.MainPause.Visible = False
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Deck 4 repeats Pause2_Click's steps on cmplayer4, its inline buttons and the Player4 form,
    ''' with the same early exit for a stopped player.
    ''' </summary>
    Sub Pause4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause4.Click
        Try
            If cmplayer4.playState = WMPPlayState.wmppsStopped Then
                Exit Sub
            End If
            Unpause4.Visible = True
            cmplayer4.Ctlcontrols.pause()
            If My.Forms.Player4.Visible = True Then
                My.Forms.Player4.MainUnpause.Visible = True
                My.Forms.Player4.MainPlay.Visible = False
                My.Forms.Player4.MainPause.Visible = False
            End If
        Catch

        End Try
    End Sub

End Class

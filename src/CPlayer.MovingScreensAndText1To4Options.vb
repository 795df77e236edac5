' Shows and lays out eight players, moves their screens at random while they play, opens web pages
' in the main browser, and styles four moving-text labels. One check box ticks or clears all eight
' player view boxes, and when ticked it sets fixed places for the DJ lists and player groups. A
' second box starts the timer of each player whose view box and moving box are both ticked, and
' stops all eight when cleared. Each tick sets that timer's next interval from the player's
' seconds box and either jumps the player to a random point or hides it when it is not playing.
' Label color, font and text go into My.Settings and are saved at once; Option Compare Text makes
' the = string tests here case-insensitive.
Option Compare Text
Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'View/Hide All Reproductors Sub Class'
    Sub ViewReprodAllChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprodAllChk.CheckedChanged
        ' An exception anywhere in this block is swallowed by the empty Catch, so steps already
        ' done stay applied and later ones are skipped.
        Try
            ' Indeterminate is not Checked, so that state takes the Else branch. Assigning
            ' CheckState to each view box raises that box's change events when its state really
            ' changes, so their handlers run before arranger is called.
            If ViewReprodAllChk.CheckState = CheckState.Checked Then ''If the Button is Checked then is value is True Now
                'AUTO CHECK ALL PLAYERS'
                ViewReprod1.CheckState = CheckState.Checked
                ViewReprod2.CheckState = CheckState.Checked
                ViewReprod3.CheckState = CheckState.Checked
                ViewReprod4.CheckState = CheckState.Checked
                ViewReprod5.CheckState = CheckState.Checked
                ViewReprod6.CheckState = CheckState.Checked
                ViewReprod7.CheckState = CheckState.Checked
                ViewReprod8.CheckState = CheckState.Checked
                ''AUTO ARRANGE ALL PLAYERS
                arranger()
                display()
                ' The DJ lists climb the form like stairs: y drops by 38 or 39 per list (428, 390,
                ' 351 … 156), and x jumps from 0 to 88 and then grows by 40 to 45 per list (88,
                ' 132, 172 … 347).
                ChordsDJList1.Location = New Point(0, 428)
                ChordsDJList2.Location = New Point(88, 390)
                ChordsDJList3.Location = New Point(132, 351)
                ChordsDJList4.Location = New Point(172, 312)
                ChordsDJList5.Location = New Point(214, 273)
                ChordsDJList6.Location = New Point(258, 234)
                ChordsDJList7.Location = New Point(302, 195)
                ChordsDJList8.Location = New Point(347, 156)
                ' Every group gets the same 217 by 38 size, the same height as the smallest
                ' vertical step between the places set below.
                PlayerGroup1.Size = New Size(217, 38)
                PlayerGroup2.Size = New Size(217, 38)
                PlayerGroup3.Size = New Size(217, 38)
                PlayerGroup4.Size = New Size(217, 38)
                PlayerGroup5.Size = New Size(217, 38)
                PlayerGroup6.Size = New Size(217, 38)
                PlayerGroup7.Size = New Size(217, 38)
                PlayerGroup8.Size = New Size(217, 38)
                ' The groups stand in one column at x 640, group 1 lowest, and each group's top
                ' sits 6 pixels above its matching DJ list (422 against 428, 384 against 390).
                ' With height 38, group 2 spans 384 to 422 and just meets group 1, while a step of
                ' 39 leaves a 1 pixel gap, as between groups 2 and 3.
                PlayerGroup1.Location = New Point(640, 422)
                PlayerGroup2.Location = New Point(640, 384)
                PlayerGroup3.Location = New Point(640, 345)
                PlayerGroup4.Location = New Point(640, 306)
                PlayerGroup5.Location = New Point(640, 267)
                PlayerGroup6.Location = New Point(640, 228)
                PlayerGroup7.Location = New Point(640, 189)
                PlayerGroup8.Location = New Point(640, 150)
            Else
                ' Clearing the master box clears all eight view boxes, which again raises their
                ' own change events.
                ViewReprod1.CheckState = CheckState.Unchecked
                ViewReprod2.CheckState = CheckState.Unchecked
                ViewReprod3.CheckState = CheckState.Unchecked
                ViewReprod4.CheckState = CheckState.Unchecked
                ViewReprod5.CheckState = CheckState.Unchecked
                ViewReprod6.CheckState = CheckState.Unchecked
                ViewReprod7.CheckState = CheckState.Unchecked
                ViewReprod8.CheckState = CheckState.Unchecked
                ' The groups are hidden, but their sizes and places are not reset, so they keep
                ' the layout from the last time the master box was ticked.
                PlayerGroup1.Visible = False
                PlayerGroup2.Visible = False
                PlayerGroup3.Visible = False
                PlayerGroup4.Visible = False
                PlayerGroup5.Visible = False
                PlayerGroup6.Visible = False
                PlayerGroup7.Visible = False
                PlayerGroup8.Visible = False
            End If
        Catch

        End Try
    End Sub
    'Automatic/Manual Moving BGScreens'
    Sub MovingScrnPActiv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MovingScrnPActiv.CheckedChanged
        ' Same empty Catch pattern: a failure stops the remaining starts or stops silently.
        Try
            ' A player's timer starts only when its view box and its moving box are both ticked.
            ' Until its first tick it runs at whatever Interval it held before, because the tick
            ' handler is what reads the seconds box.
            If MovingScrnPActiv.CheckState = CheckState.Checked Then
                ''CHECKING IF THE MOVING IS ACTIVATE IN THE BACKGROUND SCREENS'
                If ViewReprod1.CheckState = CheckState.Checked Then
                    If movingP1.CheckState = CheckState.Checked Then
                        'START THE TIMERS'
                        Timer164.Start()
                    End If
                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    If movingP2.CheckState = CheckState.Checked Then

                        Timer165.Start()
                    End If
                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    If movingP3.CheckState = CheckState.Checked Then
                        Timer166.Start()
                    End If
                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    If movingP4.CheckState = CheckState.Checked Then
                        Timer167.Start()
                    End If
                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    If movingP5.CheckState = CheckState.Checked Then
                        Timer168.Start()
                    End If
                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    If movingP6.CheckState = CheckState.Checked Then
                        Timer169.Start()
                    End If
                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    If movingP7.CheckState = CheckState.Checked Then
                        Timer170.Start()
                    End If
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    If movingP8.CheckState = CheckState.Checked Then
                        Timer171.Start()
                    End If
                End If
            Else
                ' If the box was Indeterminate, this assignment makes it Unchecked and raises
                ' CheckedChanged again, so the handler runs once more and stops the timers a
                ' second time. If it was already Unchecked, the assignment changes nothing.
                MovingScrnPActiv.CheckState = CheckState.Unchecked
                ' All eight timers are stopped whatever the view boxes say; stopping a timer that
                ' is not running has no effect.
                Timer164.Stop()
                Timer165.Stop()
                Timer166.Stop()
                Timer167.Stop()
                Timer168.Stop()
                Timer169.Stop()
                Timer170.Stop()
                Timer171.Stop()
            End If
        Catch

        End Try
    End Sub

    '''''''''TEST MOVING BG SCREENS FOR EACH PLAYER'''''''''
    Sub Timer164_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer164.Tick
        ' If the interval step throws, the interval stays as it was and the panel still moves.
        Try
            ' The moving box is checked again on each tick. Clearing it freezes player 1 where it
            ' is and leaves its visibility alone, but the timer keeps ticking until
            ' MovingScrnPActiv is cleared.
            If movingP1.CheckState = CheckState.Checked Then
                ' Any state other than playing, such as paused or stopped, hides the player. The
                ' next tick after playback resumes shows it again and moves it.
                If cmplayer1.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer1.Visible = True
                    ' PlayerScrn1 holds seconds, so "5" gives 5000 ms. The new interval governs
                    ' the following ticks, not the current one. Text CInt cannot convert, a value
                    ' above 2147483 (the product overflows), or a result below 1 (the timer
                    ' rejects it) leaves the interval as it was, and the move still happens.
                    Try
                        Timer164.Interval = CInt(PlayerScrn1.Text) * 1000
                    Catch
                    End Try
                    Dim x2 As Integer
                    Dim y2 As Integer
                    Dim x As Integer
                    Dim y As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    ' Each generator is seeded from a new Guid hash, so generators made within the
                    ' same moment do not share a time-based seed. Only r1 and r2 give values: r1
                    ' gives x, x2 and Rx in that order, and r2 gives y, y2 and RY.
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    ' Next(0, 900) gives 0 to 899, since its upper bound is excluded.
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Each coordinate is two draws added and one subtracted, so it ranges from
                    ' -899 to 1798 and the player can land partly or wholly off the form. Example:
                    ' x 100, x2 200, Rx 50 give left 250; y 300, y2 400, RY 10 give top -90.
                    cmplayer1.Location = New Point(x + x2 - Rx, y - y2 + RY)
                Else
                    'MAKE THE PNEL INVISIBLE'
                    cmplayer1.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same flow as Timer164_Tick, applied to player 2, its moving box movingP2 and its seconds box
    ''' PlayerScrn2.
    ''' </summary>
    Sub Timer165_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer165.Tick
        Try
            If movingP2.CheckState = CheckState.Checked Then
                If cmplayer2.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer2.Visible = True
                    Try
                        ' Same seconds-to-milliseconds rule and silent failure as player 1: bad or
                        ' out-of-range text keeps the old interval, and the move still happens.
                        Timer165.Interval = CInt(PlayerScrn2.Text) * 1000
                    Catch
                    End Try
                    Dim x2 As Integer
                    Dim y2 As Integer
                    Dim x As Integer
                    Dim y As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Here the r2 draw y sets the horizontal part and the r1 draw x sets the
                    ' vertical part. Both still range from -899 to 1798.
                    cmplayer2.Location = New Point(y + x2 - Rx, x - y2 + RY)
                Else
                    'MAKE THE PNEL INVISIBLE'
                    cmplayer2.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Player 3 version of the same tick logic, driven by movingP3 and PlayerScrn3.
    ''' </summary>
    Sub Timer166_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer166.Tick
        Try
            If movingP3.CheckState = CheckState.Checked Then
                If cmplayer3.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer3.Visible = True
                    Try
                        ' The interval set here takes effect from the next tick; a failed
                        ' conversion or an out-of-range product leaves the previous interval.
                        Timer166.Interval = CInt(PlayerScrn3.Text) * 1000
                    Catch
                    End Try
                    Dim y2 As Integer
                    Dim x2 As Integer
                    Dim y As Integer
                    Dim x As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Left is x + y2 - Rx and top is y - x2 + RY, so each axis mixes draws from
                    ' both generators and ranges from -899 to 1798.
                    cmplayer3.Location = New Point(x + y2 - Rx, y - x2 + RY)
                Else
                    'MAKE THE PNEL INVISIBLE'
                    cmplayer3.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Player 4 version, driven by movingP4 and PlayerScrn4.
    ''' </summary>
    Sub Timer167_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer167.Tick
        Try
            If movingP4.CheckState = CheckState.Checked Then
                If cmplayer4.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer4.Visible = True
                    Try
                        ' Seconds from PlayerScrn4 become milliseconds for the following ticks;
                        ' any failure is ignored and the old interval stays.
                        Timer167.Interval = CInt(PlayerScrn4.Text) * 1000
                    Catch
                    End Try
                    Dim x2 As Integer
                    Dim y2 As Integer
                    Dim y As Integer
                    Dim x As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Left uses only r2 draws (y + y2 - RY) and top uses only r1 draws (Rx - x +
                    ' x2); both range from -899 to 1798. Example: y 10, y2 20, RY 500 give left
                    ' -470.
                    cmplayer4.Location = New Point(y + y2 - RY, Rx - x + x2)
                Else
                    ' Player 4 is hidden while it is not playing and comes back on the first tick
                    ' after playback resumes.
                    cmplayer4.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Player 5 version, driven by movingP5 and PlayerScrn5.
    ''' </summary>
    Sub Timer168_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer168.Tick
        Try
            If movingP5.CheckState = CheckState.Checked Then
                If cmplayer5.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer5.Visible = True
                    Try
                        ' Interval from PlayerScrn5 in seconds times 1000; a failure leaves the
                        ' current interval.
                        Timer168.Interval = CInt(PlayerScrn5.Text) * 1000
                    Catch
                    End Try
                    Dim x2 As Integer
                    Dim y2 As Integer
                    Dim x As Integer
                    Dim y As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Left is Rx + x2 - x and top is y - y2 + RY; each ranges from -899 to 1798.
                    cmplayer5.Location = New Point(Rx + x2 - x, y - y2 + RY)
                Else
                    'MAKE THE PNEL INVISIBLE'
                    cmplayer5.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Player 6 version, driven by movingP6 and PlayerScrn6.
    ''' </summary>
    Sub Timer169_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer169.Tick
        Try
            If movingP6.CheckState = CheckState.Checked Then
                If cmplayer6.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer6.Visible = True
                    Try
                        ' Interval from PlayerScrn6 in seconds times 1000; a failure leaves the
                        ' current interval.
                        Timer169.Interval = CInt(PlayerScrn6.Text) * 1000
                    Catch
                    End Try
                    Dim x2 As Integer
                    Dim y2 As Integer
                    Dim x As Integer
                    Dim y As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Left is y2 + x2 - Rx and top is y - x + RY; each ranges from -899 to 1798.
                    ' Example: y2 899, x2 899, Rx 0 give the largest left, 1798.
                    cmplayer6.Location = New Point(y2 + x2 - Rx, y - x + RY)
                Else
                    'MAKE THE PNEL INVISIBLE'
                    cmplayer6.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Player 7 version, driven by movingP7 and PlayerScrn7.
    ''' </summary>
    Sub Timer170_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer170.Tick
        Try
            If movingP7.CheckState = CheckState.Checked Then
                If cmplayer7.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer7.Visible = True
                    Try
                        ' Interval from PlayerScrn7 in seconds times 1000; a failure leaves the
                        ' current interval.
                        Timer170.Interval = CInt(PlayerScrn7.Text) * 1000
                    Catch
                    End Try
                    Dim x2 As Integer
                    Dim y2 As Integer
                    Dim x As Integer
                    Dim y As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Left is x + RY - Rx and top is y - y2 + x2; each ranges from -899 to 1798.
                    cmplayer7.Location = New Point(x + RY - Rx, y - y2 + x2)

                Else
                    'MAKE THE PNEL INVISIBLE'
                    cmplayer7.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Player 8 version, driven by movingP8 and PlayerScrn8.
    ''' </summary>
    Sub Timer171_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer171.Tick
        Try
            If movingP8.CheckState = CheckState.Checked Then
                If cmplayer8.playState = WMPPlayState.wmppsPlaying Then
                    'MAKE THE PNEL VISIBLE'
                    cmplayer8.Visible = True
                    Try
                        ' Interval from PlayerScrn8 in seconds times 1000; a failure leaves the
                        ' current interval.
                        Timer171.Interval = CInt(PlayerScrn8.Text) * 1000
                    Catch
                    End Try
                    Dim x2 As Integer
                    Dim y2 As Integer
                    Dim x As Integer
                    Dim y As Integer
                    Dim Rx As Integer
                    Dim RY As Integer
                    Dim r1 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r2 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r3 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r4 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r5 As New Random(Guid.NewGuid().GetHashCode())
                    Dim r6 As New Random(Guid.NewGuid().GetHashCode())
                    x = r1.Next(0, 900)
                    y = r2.Next(0, 900)
                    x2 = r1.Next(0, 900)
                    y2 = r2.Next(0, 900)
                    Rx = r1.Next(0, 900)
                    RY = r2.Next(0, 900)
                    ' Left is x + x2 - RY and top is y - y2 + Rx; each ranges from -899 to 1798.
                    cmplayer8.Location = New Point(x + x2 - RY, y - y2 + Rx)
                Else
                    'MAKE THE PNEL INVISIBLE'
                    cmplayer8.Visible = False
                End If
            End If
        Catch

        End Try
    End Sub
    '''''''''TEST MOVING BG SCREENS FOR EACH PLAYER'''''''''

    ''''''''''''MAIN WEB BROWSER '''''''''''''''
    Sub GotoWebPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GotoWebPage.Click
        ' Any exception, including one from navigation, is caught and dropped with no message to
        ' the user.
        Try
            ' With an empty text box the stored MainNavPage opens if set, else the home page; a
            ' non-empty text box always decides which page opens. The And
            ' here evaluates both sides.
            If My.Settings.MainNavPage = Nothing And mainWebNavtxt.Text = "" Then
                ' In every branch Dock and Visible are set before navigating, so the browser fills
                ' its container and stays shown even if the navigate call throws.
                MainWebrowser.Dock = DockStyle.Fill
                MainWebrowser.Visible = True 'VISIBLE THE CURTAIN WEB BROWSER'
                ' GoHome goes to the user's browser home page, not to any page held in these
                ' settings.
                MainWebrowser.GoHome() 'NAVIGATE TO THE HOMEPAGE'
            Else
                If mainWebNavtxt.Text = "" Then
                    MainWebrowser.Dock = DockStyle.Fill
                    MainWebrowser.Visible = True 'VISIBLE THE CURTAIN WEB BROWSER'
                    ' Reached only when the text box is empty and MainNavPage is set, so the
                    ' stored page opens.
                    MainWebrowser.Navigate(My.Settings.MainNavPage)
                Else
                    MainWebrowser.Dock = DockStyle.Fill
                    MainWebrowser.Visible = True 'VISIBLE THE CURTAIN WEB BROWSER'
                    ' The typed text goes to Navigate exactly as entered, with no trimming or
                    ' check of its form.
                    MainWebrowser.Navigate(mainWebNavtxt.Text) 'NAVIGATE TO THE SITE NOT IN THE SETTINGS'
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''

    '''''''''LABEL OPTIONS'''''''''''

    'Main Player Option'
    Sub MtVlabelChk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk1.CheckedChanged
        ' Ticking the box shows MovingText1. The label's text is replaced only when mTextInput1 is
        ' not empty, so an empty input keeps whatever text the label already had.
        Try
            If MtVlabelChk1.CheckState = CheckState.Checked Then
                If mTextInput1.Text = "" Then

                Else
                    MovingText1.Text = mTextInput1.Text
                End If
                MovingText1.Visible = True
            Else
                MovingText1.Visible = False
                ' As with the other boxes, this assignment only changes something when the box was
                ' Indeterminate. It then raises CheckedChanged once more and the label is hidden
                ' again.
                MtVlabelChk1.CheckState = CheckState.Unchecked
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same show-and-hide rule for MovingText2, fed from mTextInput2.
    ''' </summary>
    Sub MtVlabelChk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk2.CheckedChanged
        Try
            If MtVlabelChk2.CheckState = CheckState.Checked Then
                If mTextInput2.Text = "" Then

                Else
                    ' An empty mTextInput2 leaves the label's current text in place.
                    MovingText2.Text = mTextInput2.Text
                End If
                MovingText2.Visible = True
            Else
                MovingText2.Visible = False
                MtVlabelChk2.CheckState = CheckState.Unchecked
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same show-and-hide rule for MovingText3, fed from mTextInput3.
    ''' </summary>
    Sub MtVlabelChk3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk3.CheckedChanged
        Try
            If MtVlabelChk3.CheckState = CheckState.Checked Then
                If mTextInput3.Text = "" Then

                Else
                    ' An empty mTextInput3 leaves the label's current text in place.
                    MovingText3.Text = mTextInput3.Text
                End If
                MovingText3.Visible = True
            Else
                MovingText3.Visible = False
                MtVlabelChk3.CheckState = CheckState.Unchecked
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same show-and-hide rule for MovingText4, fed from mTextInput4.
    ''' </summary>
    Sub MtVlabelChk4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk4.CheckedChanged
        Try
            If MtVlabelChk4.CheckState = CheckState.Checked Then
                If mTextInput4.Text = "" Then

                Else
                    ' An empty mTextInput4 leaves the label's current text in place.
                    MovingText4.Text = mTextInput4.Text
                End If
                MovingText4.Visible = True
            Else
                MovingText4.Visible = False
                MtVlabelChk4.CheckState = CheckState.Unchecked
            End If
        Catch

        End Try
    End Sub

    'Color'
    Sub sMtFontColor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor1.Click
        ' ColorDialog1 is shared by all four color buttons. After an OK it keeps the chosen color,
        ' so the next button opens with that color already selected.
        Try
            ' On Cancel the dialog is reset to its defaults, and the label and the setting stay
            ' unchanged.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Return
            End If
            ' Any result other than Cancel applies the color. Save writes the user settings, so
            ' BtextColor1 outlasts a restart.
            MovingText1.ForeColor = ColorDialog1.Color 'Set the selected color'
            My.Settings.BtextColor1 = ColorDialog1.Color 'SAVE TO STAY'
            My.Settings.Save()

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same flow for MovingText2 and BtextColor2, using the shared ColorDialog1.
    ''' </summary>
    Sub sMtFontColor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor2.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Return
            End If
            ' Cancel exits above with the dialog reset; otherwise label 2 and its setting take the
            ' color.
            MovingText2.ForeColor = ColorDialog1.Color 'Set the selected color'
            My.Settings.BtextColor2 = ColorDialog1.Color 'SAVE TO STAY'
            My.Settings.Save()

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same flow for MovingText3 and BtextColor3.
    ''' </summary>
    Sub sMtFontColor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor3.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Return
            End If
            ' The color is applied to the label and then stored, in that order, within one Try.
            MovingText3.ForeColor = ColorDialog1.Color 'Set the selected color'
            My.Settings.BtextColor3 = ColorDialog1.Color 'SAVE TO STAY'
            My.Settings.Save()

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same flow for MovingText4 and BtextColor4.
    ''' </summary>
    Sub sMtFontColor4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor4.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Return
            End If
            ' If Save throws, the label already shows the new color while the stored value may not
            ' persist.
            MovingText4.ForeColor = ColorDialog1.Color 'Set the selected color'
            My.Settings.BtextColor4 = ColorDialog1.Color 'SAVE TO STAY'
            My.Settings.Save()

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Stores mTextInput1 as typed, even when empty, into BmovText1. The label itself is not
    ''' updated here; MtVlabelChk1_CheckedChanged copies the input into it.
    ''' </summary>
    Sub MtSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave1.Click
        Try
            'SAVE TEXT AT THE HOSTORY'
            My.Settings.BmovText1 = mTextInput1.Text
            'SAVE ALL CHANGES'
            My.Settings.Save()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Stores mTextInput2 into BmovText2 without touching MovingText2.
    ''' </summary>
    Sub MtSave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave2.Click
        Try
            'SAVE TEXT AT THE HOSTORY'
            My.Settings.BmovText2 = mTextInput2.Text
            'SAVE ALL CHANGES'
            My.Settings.Save()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Stores mTextInput3 into BmovText3 without touching MovingText3.
    ''' </summary>
    Sub MtSave3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave3.Click
        Try
            'SAVE TEXT AT THE HOSTORY'
            My.Settings.BmovText3 = mTextInput3.Text
            'SAVE ALL CHANGES'
            My.Settings.Save()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Stores mTextInput4 into BmovText4 without touching MovingText4.
    ''' </summary>
    Sub MtSave4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave4.Click
        Try
            'SAVE TEXT AT THE HOSTORY'
            My.Settings.BmovText4 = mTextInput4.Text
            'SAVE ALL CHANGES'
            My.Settings.Save()
        Catch

        End Try
    End Sub

    'Set Font.'
    Sub sMtFontSize1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize1.Click
        ' FontDialog1 is shared by all four font buttons. On Cancel it is reset to its default
        ' font and the method returns with label and setting unchanged.
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Return
            End If
            ' Any result other than Cancel applies the chosen font to the label, then stores it
            ' and saves so it survives a restart.
            MovingText1.Font = FontDialog1.Font 'Set the selected font.'
            My.Settings.BTextFont1 = FontDialog1.Font 'The setting is saved as System.Drawing.Font.'
            My.Settings.Save()

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same flow for MovingText2 and BTextFont2, using the shared FontDialog1.
    ''' </summary>
    Sub sMtFontSize2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize2.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Return
            End If
            ' A Cancel has already returned above, so only an accepted font reaches this line.
            MovingText2.Font = FontDialog1.Font 'Set the selected font.'
            My.Settings.BTextFont2 = FontDialog1.Font 'The setting is saved as System.Drawing.Font.'
            My.Settings.Save()

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same flow for MovingText3 and BTextFont3.
    ''' </summary>
    Sub sMtFontSize3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize3.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Return
            End If
            ' If Save throws, the label keeps the new font while the stored value may not persist.
            MovingText3.Font = FontDialog1.Font 'Set the selected font.'
            My.Settings.BTextFont3 = FontDialog1.Font 'The setting is saved as System.Drawing.Font.'
            My.Settings.Save()

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same flow for MovingText4 and BTextFont4.
    ''' </summary>
    Sub sMtFontSize4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize4.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Return
            End If
            ' The label font is set first, then the setting is written and saved.
            MovingText4.Font = FontDialog1.Font 'Set the selected font.'
            My.Settings.BTextFont4 = FontDialog1.Font 'The setting is saved as System.Drawing.Font.'
            My.Settings.Save()

        Catch

        End Try
    End Sub
End Class

' Shuffles playback across eight media-player decks and lays those decks out on the form. Each
' playerNrandomply routine picks a random entry from deck N's list box, loads it into that deck's
' WMP control at the deck's track bar volume, and starts two deck timers. arranger places ticked
' decks in a four-by-two grid, twoplayerreprod shows decks 1 and 2 large, and each records its
' layout in My.Settings.ConfPlayView2. All eight shuffle routines share the label randomnum2, and
' every routine here swallows exceptions with an empty Catch.
Option Compare Text

Imports WMPLib
Imports AxWMPLib
Imports AxShockwaveFlashObjects


Partial Public Class CPlayer
    Inherits Form

    ''' <summary>
    ''' Shuffles deck 1. Nothing is picked unless the list has entries and SelectedItem compares
    ''' unequal to an empty string, so an entry must already be selected. The random index goes
    ''' through randomnum2 as text and is parsed back with CInt. Any exception jumps to the empty
    ''' Catch, so a failure after the selection changes leaves the new entry selected without Timer1
    ''' or Timer7 being started.
    ''' </summary>
    Sub player1randomply()
        ' Shown before any checks, so the pause control is visible even when the list is empty and
        ' nothing plays.
        Pause1.Visible = True
        If ChordsDJList1.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList1.SelectedIndex + 1
            If ChordsDJList1.SelectedItem <> "" Then

                Try

                    ' FormatNumber with zero decimals adds group separators in the current
                    ' culture, e.g. 1234 entries display as "1,234" under en-US; the other decks
                    ' assign the raw count.
                    TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                    Dim actualpos As Integer = ChordsDJList1.SelectedIndex
                    ' Seeding from a new GUID's hash gives each call its own seed, so two shuffles
                    ' started in quick succession do not draw the same sequence the way time-based
                    ' seeds can.
                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta1 As Integer
                    RanHasta1 = ChordsDJList1.Items.Count
                    Dim cadena As String

                    ' Random.Next excludes its upper bound, so Next(1, count + 1) yields 1..count;
                    ' with 5 entries it returns 1 to 5, and a draw of 3 selects index 2 below. The
                    ' integer is implicitly converted to a string here.
                    cadena = rnd.Next(1, CInt(RanHasta1) + 1)
                    randomnum2.Text = cadena

                    ' Converts the 1-based draw back to a 0-based index; the shuffle can land on
                    ' the entry that is already selected.
                    ChordsDJList1.SelectedIndex = CInt(randomnum2.Text) - 1

                    ' Deck 1 reads its volume from TrackBar1 on the CreatePic15 form, while decks
                    ' 2 to 8 use track bars on this form. WMP volume runs from 0 to 100.
                    cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                    ' Assigning URL loads the selected path into the player, and playback begins
                    ' if the control's autoStart setting is on.
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    ' 195 is the panel height that arranger and twoplayerreprod give every
                    ' PlayerGroup, so a panel already at that height is left alone. Otherwise,
                    ' when AutoOpenPlayers is ticked, the down control is hidden, the up control
                    ' is shown and Timer50 is enabled.
                    If PlayerGroup1.Height = 195 Then
                    Else
                        If AutoOpenPlayers.Checked = True Then

                            Groupdown.Visible = False
                            Timer50.Enabled = True

                            GroupUp.Visible = True
                        End If
                    End If


                    ' The two timers are started only after a successful load, because an
                    ' exception in any earlier step skips these lines.
                    Timer1.Start()
                    Timer7.Start()
                    '_________RANDOM END_______________
                Catch

                End Try
            End If 'END OF EMPTY SELECTEDITEM
        End If
    End Sub

    ''' <summary>
    ''' Shuffles deck 2 the same way as deck 1, and also hides playselec2. It uses TrackBar2,
    ''' Timer52 for auto-open, and Timer2 and Timer8 after loading.
    ''' </summary>
    Sub player2randomply()

        Pause2.Visible = True
        playselec2.Visible = False

        If ChordsDJList2.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList2.SelectedIndex + 1

            If ChordsDJList2.SelectedItem <> "" Then
                Try

                    ' The count is assigned without FormatNumber, so no group separators appear.
                    TCount2.Text = ChordsDJList2.Items.Count


                    Dim actualpos As Integer = ChordsDJList2.SelectedIndex

                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta As Integer = ChordsDJList2.Items.Count
                    Dim cadena As String

                    ' With 12 entries, Next(1, 13) yields 1 to 12, and a draw of 12 selects the
                    ' last index, 11.
                    cadena = rnd.Next(1, CInt(RanHasta) + 1)

                    randomnum2.Text = cadena

                    ChordsDJList2.SelectedIndex = CInt(randomnum2.Text) - 1

                    cmplayer2.settings.volume = TrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem


                    If PlayerGroup2.Height = 195 Then


                    Else


                        If AutoOpenPlayers.Checked = True Then

                            Groupdown2.Visible = False
                            Timer52.Enabled = True

                            GroupUp2.Visible = True
                        End If
                    End If


                    Timer2.Start()
                    Timer8.Start()

                Catch

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shuffles deck 3 like the other decks, using TrackBar3, Timer54 for auto-open, and Timer3 and
    ''' Timer9 after loading.
    ''' </summary>
    Sub player3randomply()

        Pause3.Visible = True
        playselec3.Visible = False

        If ChordsDJList3.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList3.SelectedIndex

            If ChordsDJList3.SelectedItem <> "" Then
                Try

                    TCount3.Text = ChordsDJList3.Items.Count


                    Dim actualpos As Integer = ChordsDJList3.SelectedIndex

                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta As Integer = ChordsDJList3.Items.Count
                    Dim cadena As String

                    cadena = rnd.Next(1, CInt(RanHasta) + 1)

                    randomnum2.Text = cadena


                    ' Writes the draw to the shared randomnum2 label, so the label shows whichever
                    ' deck shuffled last.
                    ChordsDJList3.SelectedIndex = CInt(randomnum2.Text) - 1
                    cmplayer3.settings.volume = TrackBar3.Value

                    cmplayer3.URL = ChordsDJList3.SelectedItem


                    If PlayerGroup3.Height = 195 Then

                    Else
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown3.Visible = False
                            Timer54.Enabled = True

                            GroupUp3.Visible = True
                        End If
                    End If
                    Timer3.Start()
                    Timer9.Start()

                Catch

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shuffles deck 4 like the other decks, using TrackBar4, Timer56 for auto-open, and Timer4 and
    ''' Timer10 after loading.
    ''' </summary>
    Sub player4randomply()

        Pause4.Visible = True
        playselec4.Visible = False

        If ChordsDJList4.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList4.SelectedIndex

            If ChordsDJList4.SelectedItem <> "" Then
                Try

                    TCount4.Text = ChordsDJList4.Items.Count


                    Dim actualpos As Integer = ChordsDJList4.SelectedIndex
                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta As Integer = ChordsDJList4.Items.Count
                    Dim cadena As String

                    cadena = rnd.Next(1, CInt(RanHasta) + 1)

                    randomnum2.Text = cadena

                    ChordsDJList4.SelectedIndex = CInt(randomnum2.Text) - 1
                    cmplayer4.settings.volume = TrackBar4.Value


                    cmplayer4.URL = ChordsDJList4.SelectedItem

                    If PlayerGroup4.Height = 195 Then

                    Else
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown4.Visible = False
                            Timer56.Enabled = True

                            GroupUp4.Visible = True
                        End If
                    End If

                    Timer4.Start()
                    Timer10.Start()

                Catch

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shuffles deck 5 like the other decks, using TrackBar5, Timer58 for auto-open, and Timer5 and
    ''' Timer11 after loading.
    ''' </summary>
    Sub player5randomply()

        Pause5.Visible = True
        playselec5.Visible = False

        If ChordsDJList5.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList5.SelectedIndex

            If ChordsDJList5.SelectedItem <> "" Then
                Try

                    TCount5.Text = ChordsDJList5.Items.Count


                    Dim actualpos As Integer = ChordsDJList5.SelectedIndex

                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta As Integer = ChordsDJList5.Items.Count
                    Dim cadena As String

                    cadena = rnd.Next(1, CInt(RanHasta) + 1)

                    randomnum2.Text = cadena

                    ChordsDJList5.SelectedIndex = CInt(randomnum2.Text) - 1

                    cmplayer5.settings.volume = TrackBar5.Value

                    cmplayer5.URL = ChordsDJList5.SelectedItem

                    If PlayerGroup5.Height = 195 Then

                    Else
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown5.Visible = False
                            Timer58.Enabled = True

                            GroupUp5.Visible = True
                        End If
                    End If

                    Timer5.Start()
                    Timer11.Start()

                Catch

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shuffles deck 6 like the other decks, using TrackBar6, Timer60 for auto-open, and Timer6 and
    ''' Timer12 after loading.
    ''' </summary>
    Sub player6randomply()

        Pause6.Visible = True
        playselec6.Visible = False

        If ChordsDJList6.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList6.SelectedIndex + 1

            If ChordsDJList6.SelectedItem <> "" Then
                Try

                    TCount6.Text = ChordsDJList6.Items.Count


                    Dim actualpos As Integer = ChordsDJList6.SelectedIndex

                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta As Integer = ChordsDJList6.Items.Count
                    Dim cadena As String
                    cadena = rnd.Next(1, CInt(RanHasta) + 1)

                    randomnum2.Text = cadena

                    ChordsDJList6.SelectedIndex = CInt(randomnum2.Text) - 1
                    cmplayer6.settings.volume = TrackBar6.Value


                    cmplayer6.URL = ChordsDJList6.SelectedItem


                    If PlayerGroup6.Height = 195 Then

                    Else
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown6.Visible = False
                            Timer60.Enabled = True

                            GroupUp6.Visible = True
                        End If
                    End If

                    Timer6.Start()
                    Timer12.Start()

                Catch

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shuffles deck 7 like the other decks. Its play timers break the TimerN / Timer(N+6) pairing
    ''' of decks 1 to 6: it starts Timer13 and Timer19, and uses Timer62 for auto-open.
    ''' </summary>
    Sub player7randomply()

        Pause7.Visible = True
        playselec7.Visible = False

        If ChordsDJList7.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList7.SelectedIndex

            If ChordsDJList7.SelectedItem <> "" Then
                Try

                    TCount7.Text = ChordsDJList7.Items.Count


                    Dim actualpos As Integer = ChordsDJList7.SelectedIndex

                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta As Integer = ChordsDJList7.Items.Count
                    Dim cadena As String

                    cadena = rnd.Next(1, CInt(RanHasta) + 1)

                    randomnum2.Text = cadena

                    ChordsDJList7.SelectedIndex = CInt(randomnum2.Text) - 1

                    cmplayer7.settings.volume = TrackBar7.Value

                    cmplayer7.URL = ChordsDJList7.SelectedItem


                    If PlayerGroup7.Height = 195 Then

                    Else
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown7.Visible = False
                            Timer62.Enabled = True

                            GroupUp7.Visible = True
                        End If
                    End If
                    Timer13.Start()
                    Timer19.Start()

                Catch

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shuffles deck 8 like the other decks, starting Timer14 and Timer20 after loading and using
    ''' Timer64 for auto-open.
    ''' </summary>
    Sub player8randomply()

        Pause8.Visible = True
        playselec8.Visible = False

        If ChordsDJList8.Items.Count <> 0 Then
            Dim ns As Integer = ChordsDJList8.SelectedIndex

            If ChordsDJList8.SelectedItem <> "" Then
                Try

                    TCount8.Text = ChordsDJList8.Items.Count


                    Dim actualpos As Integer = ChordsDJList8.SelectedIndex

                    Dim rnd As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    Dim RanHasta As Integer = ChordsDJList8.Items.Count
                    Dim cadena As String

                    cadena = rnd.Next(1, CInt(RanHasta) + 1)

                    randomnum2.Text = cadena

                    ChordsDJList8.SelectedIndex = CInt(randomnum2.Text) - 1

                    cmplayer8.settings.volume = TrackBar8.Value

                    cmplayer8.URL = ChordsDJList8.SelectedItem


                    If PlayerGroup8.Height = 195 Then

                    Else
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown8.Visible = False
                            Timer64.Enabled = True

                            GroupUp8.Visible = True
                        End If
                    End If
                    Timer14.Start()
                    Timer20.Start()

                Catch

                End Try

            End If
        End If
    End Sub
    Sub webOn()


    End Sub

    Sub WebOff()

    End Sub


    Sub weboffSet1()
        Try

        Catch

        End Try

    End Sub


    Sub weboffset2()

    End Sub

    Sub weboffset3()

    End Sub

    Sub weboff4()

    End Sub

    ''' <summary>
    ''' Hides all eight player controls in order. If one assignment throws, the Catch skips the
    ''' remaining decks, so later decks stay visible.
    ''' </summary>
    Sub cmplayersoff()
        Try
            Me.cmplayer1.Visible = False
            cmplayer2.Visible = False
            cmplayer3.Visible = False
            cmplayer4.Visible = False

            cmplayer5.Visible = False
            cmplayer6.Visible = False
            cmplayer7.Visible = False
            cmplayer8.Visible = False

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Shows all eight player controls whether or not their ViewReprod boxes are ticked, unlike
    ''' arranger, which only touches ticked decks.
    ''' </summary>
    Sub cmplayerson()
        Try
            Me.cmplayer1.Visible = True
            cmplayer2.Visible = True
            cmplayer3.Visible = True
            cmplayer4.Visible = True

            cmplayer5.Visible = True
            cmplayer6.Visible = True
            cmplayer7.Visible = True
            cmplayer8.Visible = True
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Lays ticked decks out in a four-column, two-row grid and clears ConfPlayView2 so the saved
    ''' setting no longer reads "Active". Decks whose ViewReprod box is not ticked keep their
    ''' previous position, size and visibility.
    ''' </summary>
    Sub arranger()
        Try

            ' Saving right away persists the layout choice even if a later positioning step
            ' throws.
            My.Settings.ConfPlayView2 = Nothing
            My.Settings.Save()

            If ViewReprod1.CheckState = CheckState.Checked Then


                Me.cmplayer1.Visible = True
                ' The columns start at x = 1, 218, 435 and 651, each about 217 pixels (one player
                ' width) after the previous one. Each list sits at y = 222, which is the player's
                ' top (25) plus its height (197).
                Me.cmplayer1.Location = New Point(1, 25)
                Me.cmplayer1.Size = New Size(217, 197)

                Me.ChordsDJList1.Location = New Point(1, 222)
                Me.ChordsDJList1.Size = New Size(217, 108)

                ' Each PlayerGroup is offset one pixel right of its player and given height 195,
                ' which the shuffle routines treat as already open.
                Me.PlayerGroup1.Location = New Point(2, 25)
                Me.PlayerGroup1.Size = New Size(217, 195)
            End If

            If ViewReprod2.CheckState = CheckState.Checked Then

                cmplayer2.Visible = True
                cmplayer2.Location = New Point(218, 25)
                cmplayer2.Size = New Size(217, 197)

                ChordsDJList2.Location = New Point(218, 222)
                ChordsDJList2.Size = New Size(217, 108)

                PlayerGroup2.Location = New Point(219, 25)
                PlayerGroup2.Size = New Size(217, 195)

            End If

            If ViewReprod3.CheckState = CheckState.Checked Then
                cmplayer3.Visible = True
                cmplayer3.Location = New Point(435, 25)
                cmplayer3.Size = New Size(217, 197)

                ChordsDJList3.Location = New Point(435, 222)
                ChordsDJList3.Size = New Size(217, 108)

                PlayerGroup3.Location = New Point(436, 25)
                PlayerGroup3.Size = New Size(217, 195)


            End If

            If ViewReprod4.CheckState = CheckState.Checked Then
                cmplayer4.Visible = True
                cmplayer4.Location = New Point(651, 25)
                cmplayer4.Size = New Size(217, 197)

                ChordsDJList4.Location = New Point(651, 222)
                ChordsDJList4.Size = New Size(222, 113)

                PlayerGroup4.Location = New Point(652, 25)
                PlayerGroup4.Size = New Size(217, 195)
            End If


            If ViewReprod5.CheckState = CheckState.Checked Then
                cmplayer5.Visible = True
                ' The second row's players start at y = 370, their lists at y = 550, and their
                ' panels at y = 329.
                cmplayer5.Location = New Point(1, 370)
                cmplayer5.Size = New Size(217, 197)

                ChordsDJList5.Location = New Point(1, 550)
                ChordsDJList5.Size = New Size(217, 108)

                PlayerGroup5.Location = New Point(2, 329)
                PlayerGroup5.Size = New Size(217, 195)
            End If


            If ViewReprod6.CheckState = CheckState.Checked Then
                cmplayer6.Visible = True
                cmplayer6.Location = New Point(218, 370)
                cmplayer6.Size = New Size(217, 197)

                ChordsDJList6.Location = New Point(218, 550)
                ChordsDJList6.Size = New Size(217, 108)

                PlayerGroup6.Location = New Point(219, 329)
                PlayerGroup6.Size = New Size(217, 195)
            End If


            If ViewReprod7.CheckState = CheckState.Checked Then
                cmplayer7.Visible = True
                cmplayer7.Location = New Point(435, 370)
                cmplayer7.Size = New Size(217, 197)

                ChordsDJList7.Location = New Point(435, 550)
                ChordsDJList7.Size = New Size(217, 113)

                PlayerGroup7.Location = New Point(436, 329)
                PlayerGroup7.Size = New Size(217, 195)
            End If


            If ViewReprod8.CheckState = CheckState.Checked Then
                cmplayer8.Visible = True
                cmplayer8.Location = New Point(651, 370)
                cmplayer8.Size = New Size(217, 197)

                ChordsDJList8.Location = New Point(651, 550)
                ChordsDJList8.Size = New Size(222, 108)

                PlayerGroup8.Location = New Point(652, 329)
                PlayerGroup8.Size = New Size(217, 195)

            End If


        Catch

        End Try


    End Sub


    ''' <summary>
    ''' Shows only decks 1 and 2, each at about double the grid size, side by side, and stores
    ''' "Active" in ConfPlayView2. Decks 3 to 8 are not hidden or moved here, so callers must hide
    ''' them separately if needed.
    ''' </summary>
    Sub twoplayerreprod()

        Try
            My.Settings.ConfPlayView2 = "Active"
            My.Settings.Save()

            If ViewReprod1.CheckState = CheckState.Checked Then
                ' Unlike arranger, this makes the panel visible explicitly.
                PlayerGroup1.Visible = True
                Me.cmplayer1.Visible = True
                Me.cmplayer1.Location = New Point(1, 25)
                Me.cmplayer1.Size = New Size(439, 365)

                Me.ChordsDJList1.Location = New Point(1, 379)
                Me.ChordsDJList1.Size = New Size(439, 286)

                ' The panel is about centred over the 439-pixel player: (439 − 217) / 2 = 111,
                ' close to the x offset of 110 used here.
                Me.PlayerGroup1.Location = New Point(110, 155)
                Me.PlayerGroup1.Size = New Size(217, 195)
            End If

            If ViewReprod2.CheckState = CheckState.Checked Then
                PlayerGroup2.Visible = True
                cmplayer2.Visible = True
                ' Deck 2 starts at x = 434, about one player width (439) to the right of deck 1,
                ' while its list starts at x = 439.
                cmplayer2.Location = New Point(434, 25)
                cmplayer2.Size = New Size(439, 365)

                ChordsDJList2.Location = New Point(439, 379)
                ChordsDJList2.Size = New Size(435, 286)

                PlayerGroup2.Location = New Point(542, 155)
                PlayerGroup2.Size = New Size(217, 195)
            End If
        Catch

        End Try
    End Sub


End Class

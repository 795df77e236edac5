' Starts playback on up to eight media players from one button click. Each player has its own
' enabling checkbox, playlist box, volume trackbar, count label and pair of timers. For each
' enabled player, the handler loads either a randomly chosen list entry or the current selection,
' sets the volume, records the list count and starts the player's timers. If AutoOpenPlayers is
' checked and the player's group box is not 195 high, it also enables that group's own timer and
' swaps its up and down buttons. Players run in order 1 to 8 under one outer Try that swallows
' every exception.
Option Compare Text

Imports System.Security.Permissions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Drawing.Image
Imports System.Math
Imports System.Threading.Monitor
Imports WMPLib
Imports AxWMPLib
Imports System.Media


Partial Public Class CPlayer

    ''' <summary>
    ''' The players are handled one after another, and they share some state. The single randomItems
    ''' checkbox decides random versus current-selection mode for all of them. The randomnum label
    ''' is rewritten by each player that picks randomly. SelectionRunning and indexingNum1 are
    ''' written by both player 1 and player 2.
    ''' </summary>
    Sub PlaySimultaneous_Click(sender As System.Object, e As System.EventArgs) Handles PlaySimultaneous.Click
        ' Only players 2 to 8 have their own inner Try blocks. An exception anywhere in player 1,
        ' or in player 2's repeat section, jumps straight to the empty outer Catch. Every player
        ' after that point is then not started.
        Try

            '' Player (1)
            If ViewReprod1.CheckState = CheckState.Checked Then

                ' The repeat section runs before the random or plain branch below. Both of those
                ' branches assign the URL again, so the file that ends up loaded is the one those
                ' branches choose.
                If RepeatCB1.Checked = True Then
                    TCount.Text = ChordsDJList1.Items.Count
                    ' This is a string comparison done under Option Compare Text, not a numeric
                    ' one. "0" > "0" is false, while "3" > "0" and "12" > "0" are true because the
                    ' first characters are compared. Any positive count starts with a digit from 1
                    ' to 9, so the test acts as count > 0.
                    If TCount.Text > "0" Then
                        ' Player 1 takes its volume from the trackbar on CreatePic15. Players 2 to
                        ' 8 read TrackBar2 to TrackBar8 on this form.
                        cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        ' The same entry is also given to the cmplayer1 control on CreatePic5, so
                        ' both controls load one file.
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        ' Timer1 and Timer7 are player 1's timer pair. The pairs for the later
                        ' players are Timer2/8, 3/9, 4/10, 5/11, 6/12, 13/19 and 14/20.
                        Timer1.Start()
                        Timer7.Start()
                    End If
                End If

                ' Unlike players 2 to 8, player 1 does not first check for an empty selection. It
                ' picks a random entry straight away.
                If randomItems.CheckState = CheckState.Checked Then
                    Dim i As Integer
                    i = ChordsDJList1.SelectedIndex
                    i = ChordsDJList1.SelectedIndex
                    ' Seeding from a new Guid's hash gives each Random instance a seed that does
                    ' not depend on the system clock.
                    Dim r As New Random(Guid.NewGuid().GetHashCode())
                    Dim length As Integer = ChordsDJList1.Items.Count
                    ' The upper bound of Next is exclusive, so the pick runs from 1 to the list
                    ' length. For length 5, Next(1, 6) yields 1 to 5. The pick is kept in
                    ' randomnum as a 1-based number and read back below.
                    randomnum.Text = r.Next(1, length + 1)
                    ' Subtracting 1 turns the pick into a list index, so a pick of 5 selects index
                    ' 4, the last entry. With an empty list, Next(1, 1) returns 1 and selecting
                    ' index 0 throws. The outer Catch then ends the handler before players 2 to 8.
                    ChordsDJList1.SelectedIndex = CInt(randomnum.Text) - 1


                    cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                    ' The SelectedIndex assignment above has already moved SelectedItem, so the
                    ' random entry is the one loaded here.
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                    SelectionRunning.Text = ChordsDJList1.SelectedItem
                    ' The position is shown 1-based, so index 4 displays as 5.
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    TCount.Text = ChordsDJList1.Items.Count

                    ' The group-opening steps run only when the group's height is not 195 and
                    ' AutoOpenPlayers is checked. Otherwise they are skipped and only the player
                    ' itself is started.
                    If PlayerGroup1.Height <> 195 Then
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown.Visible = False
                            ' Timer50 belongs to player 1's group. Players 2 to 8 use Timer52, 54,
                            ' 56, 58, 60, 62 and 64, each with its own Groupdown and GroupUp
                            ' buttons.
                            Timer50.Enabled = True
                            GroupUp.Visible = True
                        End If

                    End If

                    ' The two player timers are started whether or not the group-opening steps
                    ' above ran.
                    Timer1.Start()
                    Timer7.Start()

                Else
                    ' Without random mode, the current selection plays unchanged. If nothing is
                    ' selected, SelectedIndex is -1 and indexingNum1 shows 0.
                    cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                    SelectionRunning.Text = ChordsDJList1.SelectedItem
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    TCount.Text = ChordsDJList1.Items.Count
                    ' trackPlayer1Notplay receives the count only in this non-random branch. The
                    ' random branch above leaves it as it was.
                    trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                    If PlayerGroup1.Height <> 195 Then
                        If AutoOpenPlayers.Checked = True Then
                            Groupdown.Visible = False
                            Timer50.Enabled = True
                            GroupUp.Visible = True
                        End If


                    End If

                    Timer1.Start()
                    Timer7.Start()
                End If
            End If

            '' Player (2)
            If ViewReprod2.CheckState = CheckState.Checked Then
                ' Player 2's repeat section sits outside the Try that starts below. An exception
                ' here therefore reaches the outer Catch and stops players 3 to 8 as well.
                If RepeatCB2.CheckState = CheckState.Checked Then
                    TCount2.Text = ChordsDJList2.Items.Count
                    If TCount2.Text > "0" Then
                        cmplayer2.settings.volume = (TrackBar2.Value)
                        cmplayer2.URL = ChordsDJList2.SelectedItem
                        ' Player 2's timer pair is Timer2 and Timer8.
                        Timer2.Start()
                        Timer8.Start()
                    End If
                End If

                ' Exceptions raised in player 2's random or plain branch stop only at this Catch,
                ' so players 3 to 8 still run.
                Try
                    If randomItems.CheckState = CheckState.Checked Then
                        Dim i As Integer
                        i = ChordsDJList2.SelectedIndex
                        ' CStr of a Nothing selection compares equal to "", so this is true when
                        ' no entry is selected. In that case the first entry is selected but not
                        ' loaded, and nothing starts for player 2 on this click. The string "0" is
                        ' converted to the integer 0 on assignment. On an empty list, that
                        ' assignment throws and the Catch below absorbs it.
                        If CStr(ChordsDJList2.SelectedItem) = "" Then
                            ChordsDJList2.SelectedIndex = "0"
                        Else
                            Try
                                i = ChordsDJList2.SelectedIndex
                                Dim r As New Random(Guid.NewGuid().GetHashCode())
                                Dim length As Integer = ChordsDJList2.Items.Count
                                ' randomnum is the same label player 1 wrote. After this line it
                                ' holds player 2's 1-based pick, and later players overwrite it
                                ' again.
                                randomnum.Text = r.Next(1, length + 1)
                                ChordsDJList2.SelectedIndex = CInt(randomnum.Text) - 1


                                cmplayer2.settings.volume = (TrackBar2.Value)
                                ' Player 2's random branch does not update SelectionRunning or
                                ' indexingNum1, so those labels keep whatever player 1 set.
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                TCount2.Text = ChordsDJList2.Items.Count

                                If PlayerGroup2.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown2.Visible = False
                                        ' Player 2's group uses Timer52 with Groupdown2 and
                                        ' GroupUp2.
                                        Timer52.Enabled = True
                                        GroupUp2.Visible = True
                                    End If


                                End If


                                Timer2.Start()
                                Timer8.Start()
                            Catch
                            End Try
                        End If
                    Else

                        cmplayer2.settings.volume = (TrackBar2.Value)
                        cmplayer2.URL = ChordsDJList2.SelectedItem
                        ' SelectionRunning and indexingNum1 are the same labels player 1 writes.
                        ' When both players run without random mode, player 2's entry and position
                        ' replace player 1's.
                        SelectionRunning.Text = ChordsDJList2.SelectedItem
                        indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                        TCount2.Text = ChordsDJList2.Items.Count
                        ' As with player 1, trackPlayer2Notplay is set only in the non-random
                        ' branch.
                        trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
                        If PlayerGroup2.Height <> 195 Then
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown2.Visible = False
                                Timer52.Enabled = True
                                GroupUp2.Visible = True
                            End If


                        End If

                        Timer2.Start()
                        Timer8.Start()
                    End If
                Catch
                End Try

            End If
            ' From player 3 onward, the whole block, repeat section included, sits inside one Try.
            ' Any failure stays within that player.
            If ViewReprod3.CheckState = CheckState.Checked Then
                '''''''3
                Try
                    ' Player 3's timer pair is Timer3 and Timer9.
                    If RepeatCB3.CheckState = CheckState.Checked Then
                        TCount3.Text = ChordsDJList3.Items.Count
                        If TCount3.Text > "0" Then
                            cmplayer3.settings.volume = (TrackBar3.Value)
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer3.Start()
                            Timer9.Start()
                        End If
                    End If


                    If randomItems.CheckState = CheckState.Checked Then
                        Dim i As Integer
                        i = ChordsDJList3.SelectedIndex
                        ' When nothing is selected, this only selects the first entry; that entry
                        ' is played on a later click. An empty list makes the assignment throw,
                        ' and the Catch below absorbs it.
                        If CStr(ChordsDJList3.SelectedItem) = "" Then
                            ChordsDJList3.SelectedIndex = "0"
                        Else
                            ' This inner Try ends only the random pick for player 3. Its failure
                            ' skips the player's start but leaves the outer player-3 Try with
                            ' nothing to catch.
                            Try
                                i = ChordsDJList3.SelectedIndex
                                Dim r As New Random(Guid.NewGuid().GetHashCode())
                                Dim length As Integer = ChordsDJList3.Items.Count
                                ' A one-entry list gives Next(1, 2), which always returns 1, so
                                ' index 0 is selected every time.
                                randomnum.Text = r.Next(1, length + 1)
                                ChordsDJList3.SelectedIndex = CInt(randomnum.Text) - 1


                                cmplayer3.settings.volume = (TrackBar3.Value)
                                cmplayer3.URL = ChordsDJList3.SelectedItem
                                TCount3.Text = ChordsDJList3.Items.Count
                                If PlayerGroup3.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown3.Visible = False
                                        ' Player 3's group uses Timer54.
                                        Timer54.Enabled = True
                                        GroupUp3.Visible = True
                                    End If


                                End If


                                Timer3.Start()
                                Timer9.Start()
                            Catch
                            End Try
                        End If
                    Else


                        ' For players 3 to 8, the non-random branch loads the current selection.
                        ' It writes no shared labels; only the player's own count labels change.
                        cmplayer3.settings.volume = (TrackBar3.Value)
                        cmplayer3.URL = ChordsDJList3.SelectedItem
                        trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
                        TCount3.Text = ChordsDJList3.Items.Count
                        If PlayerGroup3.Height <> 195 Then
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown3.Visible = False
                                Timer54.Enabled = True
                                GroupUp3.Visible = True
                            End If


                        End If

                        Timer3.Start()
                        Timer9.Start()

                    End If
                Catch ex As Exception

                End Try
                '''''''4
            End If
            If ViewReprod4.CheckState = CheckState.Checked Then
                Try
                    ' Player 4 follows the same pattern with the timer pair Timer4 and Timer10.
                    If RepeatCB4.CheckState = CheckState.Checked Then
                        TCount4.Text = ChordsDJList4.Items.Count
                        If TCount4.Text > "0" Then
                            cmplayer4.settings.volume = (TrackBar4.Value)
                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            Timer4.Start()
                            Timer10.Start()
                        End If
                    End If


                    If randomItems.CheckState = CheckState.Checked Then
                        Dim i As Integer
                        i = ChordsDJList4.SelectedIndex
                        ' Player 4 gets the same guard. A missing selection just selects the first
                        ' entry, and nothing plays until the next click.
                        If CStr(ChordsDJList4.SelectedItem) = "" Then
                            ChordsDJList4.SelectedIndex = "0"
                        Else
                            Try
                                i = ChordsDJList4.SelectedIndex
                                Dim r As New Random(Guid.NewGuid().GetHashCode())
                                Dim length As Integer = ChordsDJList4.Items.Count
                                ' For a list of 8 entries, Next(1, 9) gives 1 to 8. The line below
                                ' maps that to indexes 0 to 7.
                                randomnum.Text = r.Next(1, length + 1)
                                ChordsDJList4.SelectedIndex = CInt(randomnum.Text) - 1


                                cmplayer4.settings.volume = (TrackBar4.Value)
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                TCount4.Text = ChordsDJList4.Items.Count
                                If PlayerGroup4.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown4.Visible = False
                                        ' Player 4's group uses Timer56 with Groupdown4 and
                                        ' GroupUp4.
                                        Timer56.Enabled = True
                                        GroupUp4.Visible = True
                                    End If


                                End If


                                Timer4.Start()
                                Timer10.Start()
                            Catch
                            End Try
                        End If
                    Else


                        cmplayer4.settings.volume = (TrackBar4.Value)
                        cmplayer4.URL = ChordsDJList4.SelectedItem
                        ' trackPlayer4Notplay is set only here, outside random mode.
                        trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
                        TCount4.Text = ChordsDJList4.Items.Count
                        If PlayerGroup4.Height <> 195 Then
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown4.Visible = False
                                Timer56.Enabled = True
                                GroupUp4.Visible = True
                            End If


                        End If
                        Timer4.Start()
                        Timer10.Start()

                    End If
                Catch ex As Exception

                End Try
            End If
            If ViewReprod5.CheckState = CheckState.Checked Then
                ''''''''''''5
                Try
                    ' Player 5's timer pair is Timer5 and Timer11. As with every player, this
                    ' repeat load is replaced by whichever branch below runs.
                    If RepeatCB5.CheckState = CheckState.Checked Then
                        TCount5.Text = ChordsDJList5.Items.Count
                        If TCount5.Text > "0" Then
                            cmplayer5.settings.volume = (TrackBar5.Value)
                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            Timer5.Start()
                            Timer11.Start()
                        End If
                    End If

                    If randomItems.CheckState = CheckState.Checked Then
                        Dim i As Integer
                        i = ChordsDJList5.SelectedIndex
                        ' A Nothing selection only moves player 5 to its first entry, leaving
                        ' playback for a later click.
                        If CStr(ChordsDJList5.SelectedItem) = "" Then
                            ChordsDJList5.SelectedIndex = "0"
                        Else
                            Try
                                i = ChordsDJList5.SelectedIndex
                                Dim r As New Random(Guid.NewGuid().GetHashCode())
                                Dim length As Integer = ChordsDJList5.Items.Count
                                ' The pick overwrites randomnum again, so after the click the
                                ' label shows the last randomly handled player's 1-based number.
                                randomnum.Text = r.Next(1, length + 1)
                                ChordsDJList5.SelectedIndex = CInt(randomnum.Text) - 1

                                cmplayer5.settings.volume = (TrackBar5.Value)
                                cmplayer5.URL = ChordsDJList5.SelectedItem
                                TCount5.Text = ChordsDJList5.Items.Count
                                If PlayerGroup5.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown5.Visible = False
                                        ' Player 5's group uses Timer58.
                                        Timer58.Enabled = True
                                        GroupUp5.Visible = True
                                    End If


                                End If


                                Timer5.Start()
                                Timer11.Start()
                            Catch
                            End Try
                        End If
                    Else

                        cmplayer5.settings.volume = (TrackBar5.Value)
                        cmplayer5.URL = ChordsDJList5.SelectedItem
                        ' The count goes into trackPlayer5Notplay and TCount5; their order does
                        ' not matter because both just receive Items.Count.
                        trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                        TCount5.Text = ChordsDJList5.Items.Count
                        If PlayerGroup5.Height <> 195 Then
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown5.Visible = False
                                Timer58.Enabled = True
                                GroupUp5.Visible = True
                            End If


                        End If


                        Timer5.Start()
                        Timer11.Start()
                    End If
                Catch ex As Exception

                End Try
            End If
            If ViewReprod6.CheckState = CheckState.Checked Then
                ''''''''''6
                Try
                    ' Player 6's timer pair is Timer6 and Timer12.
                    If RepeatCB6.CheckState = CheckState.Checked Then
                        TCount6.Text = ChordsDJList6.Items.Count
                        If TCount6.Text > "0" Then
                            cmplayer6.settings.volume = (TrackBar6.Value)
                            cmplayer6.URL = ChordsDJList6.SelectedItem
                            Timer6.Start()
                            Timer12.Start()
                        End If
                    End If

                    If randomItems.CheckState = CheckState.Checked Then
                        Dim i As Integer
                        i = ChordsDJList6.SelectedIndex
                        ' Player 6 has the same empty-selection guard as players 2 to 8.
                        If CStr(ChordsDJList6.SelectedItem) = "" Then
                            ChordsDJList6.SelectedIndex = "0"
                        Else
                            Try
                                i = ChordsDJList6.SelectedIndex
                                Dim r As New Random(Guid.NewGuid().GetHashCode())
                                Dim length As Integer = ChordsDJList6.Items.Count
                                randomnum.Text = r.Next(1, length + 1)
                                ' Because of the minus one, the randomly chosen 1-based number
                                ' lands on a valid index from 0 to Count - 1 for any non-empty
                                ' list.
                                ChordsDJList6.SelectedIndex = CInt(randomnum.Text) - 1

                                cmplayer6.settings.volume = (TrackBar6.Value)
                                cmplayer6.URL = ChordsDJList6.SelectedItem
                                TCount6.Text = ChordsDJList6.Items.Count
                                If PlayerGroup6.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown6.Visible = False
                                        ' Player 6's group uses Timer60 with Groupdown6 and
                                        ' GroupUp6.
                                        Timer60.Enabled = True
                                        GroupUp6.Visible = True
                                    End If


                                End If

                                Timer6.Start()
                                Timer12.Start()
                            Catch
                            End Try
                        End If
                    Else

                        cmplayer6.settings.volume = (TrackBar6.Value)
                        cmplayer6.URL = ChordsDJList6.SelectedItem
                        ' Outside random mode, player 6's current selection is loaded and both
                        ' count labels are refreshed.
                        trackPlayer6Notplay.Text = ChordsDJList6.Items.Count
                        TCount6.Text = ChordsDJList6.Items.Count
                        If PlayerGroup6.Height <> 195 Then
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown6.Visible = False
                                Timer60.Enabled = True
                                GroupUp6.Visible = True
                            End If


                        End If


                        Timer6.Start()
                        Timer12.Start()

                    End If
                Catch ex As Exception

                End Try
            End If
            If ViewReprod7.CheckState = CheckState.Checked Then
                '''''''''''7
                Try
                    ' Player 7's timer pair is Timer13 and Timer19, so the pairing no longer
                    ' matches the player number as it does for players 1 to 6.
                    If RepeatCB7.CheckState = CheckState.Checked Then
                        TCount7.Text = ChordsDJList7.Items.Count
                        If TCount7.Text > "0" Then
                            cmplayer7.settings.volume = (TrackBar7.Value)
                            cmplayer7.URL = ChordsDJList7.SelectedItem
                            Timer13.Start()
                            Timer19.Start()
                        End If
                    End If

                    If randomItems.CheckState = CheckState.Checked Then
                        Dim i As Integer
                        i = ChordsDJList7.SelectedIndex
                        ' A Nothing selection only preselects player 7's first entry and returns
                        ' without starting it.
                        If CStr(ChordsDJList7.SelectedItem) = "" Then
                            ChordsDJList7.SelectedIndex = "0"
                        Else
                            Try
                                i = ChordsDJList7.SelectedIndex
                                Dim r As New Random(Guid.NewGuid().GetHashCode())
                                Dim length As Integer = ChordsDJList7.Items.Count
                                randomnum.Text = r.Next(1, length + 1)
                                ' The random index replaces player 7's current selection, so the
                                ' list box visibly moves to the entry that is then loaded.
                                ChordsDJList7.SelectedIndex = CInt(randomnum.Text) - 1

                                cmplayer7.settings.volume = (TrackBar7.Value)
                                cmplayer7.URL = ChordsDJList7.SelectedItem
                                TCount7.Text = ChordsDJList7.Items.Count
                                If PlayerGroup7.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown7.Visible = False
                                        ' Player 7's group uses Timer62.
                                        Timer62.Enabled = True
                                        GroupUp7.Visible = True
                                    End If


                                End If


                                Timer13.Start()
                                Timer19.Start()
                            Catch
                            End Try
                        End If
                    Else


                        cmplayer7.settings.volume = (TrackBar7.Value)
                        cmplayer7.URL = ChordsDJList7.SelectedItem
                        ' trackPlayer7Notplay and TCount7 both receive player 7's list count here.
                        trackPlayer7Notplay.Text = ChordsDJList7.Items.Count
                        TCount7.Text = ChordsDJList7.Items.Count
                        If PlayerGroup7.Height <> 195 Then
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown7.Visible = False
                                Timer62.Enabled = True
                                GroupUp7.Visible = True
                            End If


                        End If


                        Timer13.Start()
                        Timer19.Start()

                    End If
                Catch ex As Exception

                End Try
            End If
            If ViewReprod8.CheckState = CheckState.Checked Then
                ''''''''''8
                Try
                    ' Player 8's timer pair is Timer14 and Timer20.
                    If RepeatCB8.CheckState = CheckState.Checked Then
                        TCount8.Text = ChordsDJList8.Items.Count
                        If TCount8.Text > "0" Then
                            cmplayer8.settings.volume = (TrackBar8.Value)
                            cmplayer8.URL = ChordsDJList8.SelectedItem
                            Timer14.Start()
                            Timer20.Start()
                        End If
                    End If

                    If randomItems.CheckState = CheckState.Checked Then
                        Dim i As Integer
                        i = ChordsDJList8.SelectedIndex
                        ' As with players 2 to 7, a missing selection makes player 8 select its
                        ' first entry without loading it.
                        If CStr(ChordsDJList8.SelectedItem) = "" Then
                            ChordsDJList8.SelectedIndex = "0"
                        Else
                            Try
                                i = ChordsDJList8.SelectedIndex
                                Dim r As New Random(Guid.NewGuid().GetHashCode())
                                Dim length As Integer = ChordsDJList8.Items.Count
                                randomnum.Text = r.Next(1, length + 1)
                                ' Player 8 reads the shared randomnum label right after writing
                                ' it. The round trip through the label text returns the same
                                ' integer, converted with CInt.
                                ChordsDJList8.SelectedIndex = CInt(randomnum.Text) - 1

                                cmplayer8.settings.volume = (TrackBar8.Value)
                                cmplayer8.URL = ChordsDJList8.SelectedItem
                                TCount8.Text = ChordsDJList8.Items.Count

                                If PlayerGroup8.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown8.Visible = False
                                        ' Player 8's group uses Timer64, the last of the
                                        ' even-numbered group timers that start at Timer50.
                                        Timer64.Enabled = True
                                        GroupUp8.Visible = True
                                    End If


                                End If


                                Timer14.Start()
                                Timer20.Start()
                            Catch
                            End Try
                        End If
                    Else


                        cmplayer8.settings.volume = (TrackBar8.Value)
                        cmplayer8.URL = ChordsDJList8.SelectedItem
                        ' Outside random mode, player 8 loads its current selection and updates
                        ' both count labels.
                        trackPlayer8Notplay.Text = ChordsDJList8.Items.Count
                        TCount8.Text = ChordsDJList8.Items.Count
                        If PlayerGroup8.Height <> 195 Then
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown8.Visible = False
                                Timer64.Enabled = True
                                GroupUp8.Visible = True
                            End If


                        End If


                        ' Player 8 is the last block. Once it finishes or its Catch absorbs an
                        ' error, the outer Try ends the handler.
                        Timer14.Start()
                        Timer20.Start()
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch
        End Try
    End Sub
End Class

' Picks a deck and track at random for the eight-deck player form and opens the decks the user has
' chosen to view. randomplyer first resets every deck's play and pause buttons and quick pictures.
' It then draws a deck and a track within that deck, loads the track into the deck's media
' control, and starts the deck's timers. display and display2 open the group boxes of the decks
' whose view boxes are checked, giving each the 217 by 195 size that randomplyer's height test of
' 195 treats as open. All decks write into the shared labels randomnum, randomnum2,
' SelectionRunning and indexingNum1, so these show whichever deck started last, and Option Compare
' Text makes every string comparison in the file case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports System.Security.AccessControl
Imports AxShockwaveFlashObjects
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.String
Imports AxAcroPDFLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks one of the eight decks at random and starts a random track from that deck's playlist.
    ''' It draws again whenever the chosen deck has no tracks or no selected item, and also after
    ''' any error that escapes a deck's own handler, so it only returns once some deck has taken a
    ''' track, or at once when no deck has both tracks and a selected item.
    ''' </summary>
    Sub randomplyer()

        ' Everything below runs inside a Try whose Catch calls randomplyer again, so a failure
        ' outside a deck's inner Try becomes a fresh draw instead of reaching the caller.
        Try


            ' All eight decks first go back to the idle look, with Pause hidden and playselec
            ' shown, so only the deck chosen below ends up showing Pause. Each redraw passes
            ' through here again, so a deck that flipped its icons and then failed its checks is
            ' put back to idle.
            Pause1.Visible = False
            playselec1.Visible = True
            Pause2.Visible = False
            playselec2.Visible = True
            Pause3.Visible = False
            playselec3.Visible = True
            Pause4.Visible = False
            playselec4.Visible = True
            Pause5.Visible = False
            playselec5.Visible = True
            Pause6.Visible = False
            playselec6.Visible = True
            Pause7.Visible = False
            playselec7.Visible = True
            Pause8.Visible = False
            playselec8.Visible = True

            ' Each of the eight quick pictures gets the same resource image, which replaces
            ' whatever the slots showed before this draw.
            PicQuick1.BackgroundImage = My.Resources.photo
            PicQuick2.BackgroundImage = My.Resources.photo
            PicQuick3.BackgroundImage = My.Resources.photo
            PicQuick4.BackgroundImage = My.Resources.photo
            PicQuick5.BackgroundImage = My.Resources.photo
            PicQuick6.BackgroundImage = My.Resources.photo
            PicQuick7.BackgroundImage = My.Resources.photo
            PicQuick8.BackgroundImage = My.Resources.photo

            ' With no deck holding tracks and a selected item, every draw would be redrawn
            ' without end, so the routine returns at once.
            If Not ((ChordsDJList1.Items.Count <> 0 AndAlso ChordsDJList1.SelectedItem <> "") OrElse (ChordsDJList2.Items.Count <> 0 AndAlso ChordsDJList2.SelectedItem <> "") OrElse _
                    (ChordsDJList3.Items.Count <> 0 AndAlso ChordsDJList3.SelectedItem <> "") OrElse (ChordsDJList4.Items.Count <> 0 AndAlso ChordsDJList4.SelectedItem <> "") OrElse _
                    (ChordsDJList5.Items.Count <> 0 AndAlso ChordsDJList5.SelectedItem <> "") OrElse (ChordsDJList6.Items.Count <> 0 AndAlso ChordsDJList6.SelectedItem <> "") OrElse _
                    (ChordsDJList7.Items.Count <> 0 AndAlso ChordsDJList7.SelectedItem <> "") OrElse (ChordsDJList8.Items.Count <> 0 AndAlso ChordsDJList8.SelectedItem <> "")) Then Exit Sub
            ' A new Random is built on every call and seeded from a fresh GUID's hash rather than
            ' the clock, so instances created within the same tick during fast nested redraws
            ' still get different seeds.
            Dim rand As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 17) returns 1 to 16. The value is kept as text in randomnum, and VB converts
            ' it back to a number for each comparison against an integer below.
            randomnum.Text = rand.Next(1, 17)
            ' The 16 values split two per deck: 1 and 13 for deck 1, 2 and 14 for deck 2, 3 and 15
            ' for deck 3, 4 and 16 for deck 4, then 5 and 9, 6 and 10, 7 and 11, 8 and 12 for
            ' decks 5 to 8. Each deck therefore has a 2-in-16, that is 1-in-8, chance; a draw of
            ' 13, for example, picks deck 1.
            If randomnum.Text = 1 Or randomnum.Text = 13 Then

                ' The deck shows its Pause icon before its list is checked. If the list proves
                ' empty or unselected, the redraw's reset at the top hides it again.
                Pause1.Visible = True
                playselec1.Visible = False


                ' matchPlayersIcons is only called while the separate Player1 form is visible. It
                ' is called a second time inside the Try, after the new track has been chosen.
                If My.Forms.Player1.Visible = True Then
                    matchPlayersIcons()
                End If

                ' These two nested tests repeat the guard for this deck alone. The deck is used
                ' only when it has tracks and already has a non-empty selected item; each Else
                ' draws again.
                If ChordsDJList1.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList1.SelectedIndex + 1
                    ' A list with no selection yields Nothing, which VB compares as an empty
                    ' string, so that case also fails here and goes to the redraw.
                    If ChordsDJList1.SelectedItem <> "" Then


                        ' The empty Catch ends the routine without a redraw, so a deck that fails
                        ' partway keeps every change made up to the failing line.
                        Try

                            ' Deck 1 formats its track count with FormatNumber and no decimals, so
                            ' 1234 items appear as "1,234" under a culture that groups with
                            ' commas. Decks 2 to 8 assign the raw count.
                            TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                            ind = ChordsDJList1.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList1.Items.Count
                            ' Next(1, mx + 1) returns 1 to mx, and subtracting 1 gives an index
                            ' from 0 to mx - 1. With 5 tracks, a draw of 3 selects index 2, the
                            ' third track. The number passes through randomnum2.Text and is
                            ' converted back for the subtraction.
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ' Setting SelectedIndex changes SelectedItem, so every later read of
                            ' SelectedItem in this branch gets the newly drawn track. The volume,
                            ' URL and label lines rely on coming after this one.
                            ChordsDJList1.SelectedIndex = randomnum2.Text - 1

                            Pause1.Visible = True


                            ' This second call runs after the new index and the Pause state are in
                            ' place.
                            If My.Forms.Player1.Visible = True Then
                                matchPlayersIcons()
                            End If


                            ' Deck 1 reads its volume from TrackBar1 on the CreatePic15 form,
                            ' while decks 2 to 8 use this form's TrackBar2 to TrackBar8. The
                            ' volume is set before URL, so the new track is loaded at that level.
                            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            ' Assigning URL gives the selected item's text to the deck's media
                            ' control as the file to load.
                            cmplayer1.URL = ChordsDJList1.SelectedItem

                            ' Deck 1 also loads the same track into the cmplayer1 control on the
                            ' CreatePic5 form, which no other deck does.
                            CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem


                            ' Every deck writes to SelectionRunning and indexingNum1, so these
                            ' always show the last deck this routine started. indexingNum1 is
                            ' 1-based, so index 2 appears as 3.
                            SelectionRunning.Text = ChordsDJList1.SelectedItem
                            indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            ' 195 is the height display and display2 give an open group.
                            ' Auto-opening therefore runs only when this deck's group has some
                            ' other height and AutoOpenPlayers is checked. It then swaps the
                            ' Groupdown and GroupUp buttons and enables the deck's own timer:
                            ' Timer50 here, and Timer52 to Timer64 in steps of two for decks 2 to
                            ' 8.
                            If PlayerGroup1.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown.Visible = False
                                    Timer50.Enabled = True
                                    GroupUp.Visible = True
                                End If
                            End If


                            ' The deck's two timers start last, after the track has been loaded.
                            ' Deck 1 uses Timer1 and Timer7.
                            Timer1.Start()
                            Timer7.Start()

                        Catch
                        End Try
                    Else
                        ' A deck with tracks but no selected item draws again through a nested
                        ' call rather than a loop, so each miss adds one level to the call stack
                        ' until some deck is taken.
                        randomplyer()

                    End If

                Else
                    ' An empty list draws again in the same nested way.
                    randomplyer()
                End If

            ElseIf randomnum.Text = 2 Or randomnum.Text = 14 Then

                ' Deck 2 follows the same steps as deck 1, with its own Pause2, playselec2, list,
                ' player, group and timers.
                Pause2.Visible = True
                playselec2.Visible = False


                ' Decks 2 to 7 check their matching My.Forms PlayerN form before calling
                ' matchPlayersIcons.
                If My.Forms.Player2.Visible = True Then
                    matchPlayersIcons()
                End If

                If ChordsDJList2.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList2.SelectedIndex + 1
                    If ChordsDJList2.SelectedItem <> "" Then

                        Try
                            ' Deck 2 assigns the integer count straight to Text, which VB turns
                            ' into plain digits, for example "1234" with no grouping.
                            TCount2.Text = ChordsDJList2.Items.Count
                            ind = ChordsDJList2.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList2.Items.Count
                            ' With 12 tracks, the draw gives 1 to 12, and after the subtraction
                            ' below the index runs from 0 to 11.
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ChordsDJList2.SelectedIndex = randomnum2.Text - 1

                            Pause2.Visible = True
                            playselec2.Visible = False


                            If My.Forms.Player2.Visible = True Then
                                matchPlayersIcons()
                            End If
                            ' Deck 2 takes its volume from this form's TrackBar2.
                            cmplayer2.settings.volume = TrackBar2.Value
                            cmplayer2.URL = ChordsDJList2.SelectedItem


                            SelectionRunning.Text = ChordsDJList2.SelectedItem
                            indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                            ' Deck 2 auto-opens under the same rule, using Groupdown2, GroupUp2
                            ' and Timer52.
                            If PlayerGroup2.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown2.Visible = False
                                    Timer52.Enabled = True
                                    GroupUp2.Visible = True
                                End If
                            End If


                            ' Deck 2's timer pair is Timer2 and Timer8.
                            Timer2.Start()
                            Timer8.Start()
                        Catch
                        End Try
                    Else
                        randomplyer()
                    End If


                Else
                    randomplyer()
                End If
            ElseIf randomnum.Text = 3 Or randomnum.Text = 15 Then

                Pause3.Visible = True
                playselec3.Visible = False


                If My.Forms.Player3.Visible = True Then
                    matchPlayersIcons()
                End If

                ' Deck 3 has the same empty-list and empty-selection redraws as deck 1.
                If ChordsDJList3.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList3.SelectedIndex
                    If ChordsDJList3.SelectedItem <> "" Then


                        Try
                            TCount3.Text = ChordsDJList3.Items.Count
                            ind = ChordsDJList3.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList3.Items.Count
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ' The drawn value minus 1 becomes deck 3's index; with 1 track, the
                            ' draw is always 1 and the index always 0.
                            ChordsDJList3.SelectedIndex = randomnum2.Text - 1

                            Pause3.Visible = True
                            playselec3.Visible = False


                            If My.Forms.Player3.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer3.settings.volume = TrackBar3.Value
                            cmplayer3.URL = ChordsDJList3.SelectedItem



                            SelectionRunning.Text = ChordsDJList3.SelectedItem
                            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                            If PlayerGroup3.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown3.Visible = False
                                    Timer54.Enabled = True
                                    GroupUp3.Visible = True
                                End If
                            End If


                            ' Deck 3's timer pair is Timer3 and Timer9.
                            Timer3.Start()
                            Timer9.Start()
                        Catch
                        End Try
                    Else
                        randomplyer()
                    End If


                Else
                    randomplyer()
                End If


            ElseIf randomnum.Text = 4 Or randomnum.Text = 16 Then


                ' Deck 4 is reached from draws 4 and 16.
                Pause4.Visible = True
                playselec4.Visible = False


                If My.Forms.Player4.Visible = True Then
                    matchPlayersIcons()
                End If

                If ChordsDJList4.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList4.SelectedIndex
                    If ChordsDJList4.SelectedItem <> "" Then


                        Try
                            TCount4.Text = ChordsDJList4.Items.Count
                            ind = ChordsDJList4.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList4.Items.Count
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ' The drawn value minus 1 becomes deck 4's index; with 2 tracks, the
                            ' draws 1 and 2 give indexes 0 and 1.
                            ChordsDJList4.SelectedIndex = randomnum2.Text - 1

                            Pause4.Visible = True
                            playselec4.Visible = False


                            If My.Forms.Player4.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer4.settings.volume = TrackBar4.Value
                            cmplayer4.URL = ChordsDJList4.SelectedItem



                            SelectionRunning.Text = ChordsDJList4.SelectedItem
                            indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                            If PlayerGroup4.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown4.Visible = False
                                    Timer56.Enabled = True
                                    GroupUp4.Visible = True
                                End If
                            End If


                            ' Deck 4's timer pair is Timer4 and Timer10.
                            Timer4.Start()
                            Timer10.Start()
                        Catch
                        End Try
                    Else
                        randomplyer()
                    End If


                Else
                    randomplyer()
                End If


            ElseIf randomnum.Text = 5 Or randomnum.Text = 9 Then

                ' Decks 5 to 8 take their second value from 9 to 12, whereas decks 1 to 4 take
                ' theirs from 13 to 16. Deck 5 is reached from 5 and 9.
                Pause5.Visible = True
                playselec5.Visible = False


                If My.Forms.Player5.Visible = True Then
                    matchPlayersIcons()
                End If

                If ChordsDJList5.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList5.SelectedIndex
                    If ChordsDJList5.SelectedItem <> "" Then


                        Try
                            TCount5.Text = ChordsDJList5.Items.Count
                            ind = ChordsDJList5.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList5.Items.Count
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ChordsDJList5.SelectedIndex = randomnum2.Text - 1

                            Pause5.Visible = True
                            playselec5.Visible = False


                            If My.Forms.Player5.Visible = True Then
                                matchPlayersIcons()
                            End If

                            ' Deck 5 takes its volume from this form's TrackBar5 before its URL is
                            ' set.
                            cmplayer5.settings.volume = TrackBar5.Value
                            cmplayer5.URL = ChordsDJList5.SelectedItem



                            SelectionRunning.Text = ChordsDJList5.SelectedItem
                            indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                            If PlayerGroup5.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown5.Visible = False
                                    Timer58.Enabled = True
                                    GroupUp5.Visible = True
                                End If
                            End If

                            ' Deck 5's timer pair is Timer5 and Timer11.
                            Timer5.Start()
                            Timer11.Start()
                        Catch
                        End Try
                    Else
                        randomplyer()
                    End If


                Else
                    randomplyer()
                End If


            ElseIf randomnum.Text = 6 Or randomnum.Text = 10 Then

                ' Deck 6 is reached from draws 6 and 10.
                Pause6.Visible = True
                playselec6.Visible = False


                If My.Forms.Player6.Visible = True Then
                    matchPlayersIcons()
                End If

                If ChordsDJList6.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList6.SelectedIndex + 1
                    If ChordsDJList6.SelectedItem <> "" Then


                        Try
                            TCount6.Text = ChordsDJList6.Items.Count
                            ind = ChordsDJList6.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList6.Items.Count
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ChordsDJList6.SelectedIndex = randomnum2.Text - 1

                            Pause6.Visible = True
                            playselec6.Visible = False


                            If My.Forms.Player6.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer6.settings.volume = TrackBar6.Value
                            cmplayer6.URL = ChordsDJList6.SelectedItem


                            SelectionRunning.Text = ChordsDJList6.SelectedItem
                            indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                            If PlayerGroup6.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown6.Visible = False
                                    Timer60.Enabled = True
                                    GroupUp6.Visible = True
                                End If
                            End If


                            ' Deck 6's timer pair is Timer6 and Timer12, which completes the N and
                            ' N plus 6 pattern of decks 1 to 6.
                            Timer6.Start()
                            Timer12.Start()
                        Catch
                        End Try
                    Else
                        randomplyer()
                    End If


                Else
                    randomplyer()
                End If


            ElseIf randomnum.Text = 7 Or randomnum.Text = 11 Then

                ' Deck 7 is reached from draws 7 and 11.
                Pause7.Visible = True
                playselec7.Visible = False


                If My.Forms.Player7.Visible = True Then
                    matchPlayersIcons()
                End If

                If ChordsDJList7.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList7.SelectedIndex
                    If ChordsDJList7.SelectedItem <> "" Then


                        Try
                            TCount7.Text = ChordsDJList7.Items.Count
                            ind = ChordsDJList7.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList7.Items.Count
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ChordsDJList7.SelectedIndex = randomnum2.Text - 1

                            Pause7.Visible = True
                            playselec7.Visible = False


                            If My.Forms.Player7.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer7.settings.volume = TrackBar7.Value
                            cmplayer7.URL = ChordsDJList7.SelectedItem



                            SelectionRunning.Text = ChordsDJList7.SelectedItem
                            indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                            If PlayerGroup7.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown7.Visible = False
                                    Timer62.Enabled = True
                                    GroupUp7.Visible = True
                                End If
                            End If


                            ' Deck 7 leaves that pattern and uses Timer13 and Timer19.
                            Timer13.Start()
                            Timer19.Start()
                        Catch
                        End Try

                    Else
                        randomplyer()
                    End If


                Else
                    randomplyer()
                End If


            ElseIf randomnum.Text = 8 Or randomnum.Text = 12 Then

                ' Deck 8 is reached from draws 8 and 12.
                Pause8.Visible = True
                playselec8.Visible = False


                ' Deck 8 checks the visibility of PlayerOcho instead of a My.Forms PlayerN form as
                ' decks 1 to 7 do.
                If PlayerOcho.Visible = True Then
                    matchPlayersIcons()
                End If

                If ChordsDJList8.Items.Count <> 0 Then
                    Dim ind As Integer
                    ind = ChordsDJList8.SelectedIndex
                    If ChordsDJList8.SelectedItem <> "" Then


                        Try
                            TCount8.Text = ChordsDJList8.Items.Count
                            ind = ChordsDJList8.SelectedIndex
                            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
                            Dim mx As Integer
                            mx = ChordsDJList8.Items.Count
                            randomnum2.Text = rand2.Next(1, mx + 1)
                            ChordsDJList8.SelectedIndex = randomnum2.Text - 1

                            Pause8.Visible = True
                            playselec8.Visible = False


                            If PlayerOcho.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer8.settings.volume = TrackBar8.Value
                            cmplayer8.URL = ChordsDJList8.SelectedItem


                            SelectionRunning.Text = ChordsDJList8.SelectedItem
                            indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                            If PlayerGroup8.Height <> 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown8.Visible = False
                                    Timer64.Enabled = True
                                    GroupUp8.Visible = True
                                End If
                            End If


                            ' Deck 8's timer pair is Timer14 and Timer20.
                            Timer14.Start()
                            Timer20.Start()
                        Catch
                        End Try
                    Else
                        randomplyer()
                    End If


                Else
                    randomplyer()
                End If
            Else
                ' Any value outside the sixteen listed above also draws again.
                randomplyer()
            End If
        Catch
            ' An exception during the icon reset, the guard, the draw or a deck's steps before its
            ' inner Try lands here and triggers a new draw, so the caller never sees it.
            randomplyer()
        End Try

    End Sub


    ''' <summary>
    ''' Opens each deck whose ViewReprod box is checked. It shows the deck's media control, group
    ''' box and track list, and gives the group the 217 by 195 size that randomplyer tests for.
    ''' Decks whose box is unchecked are left as they are, not hidden.
    ''' </summary>
    Sub display()

        ' The empty Catch swallows any exception. Decks after the one that failed are then not
        ' opened, and nothing is reported.
        Try


            ' Only CheckState.Checked counts, so a box in the indeterminate state leaves its deck
            ' unchanged.
            If ViewReprod1.CheckState = CheckState.Checked Then

                cmplayer1.Visible = True
                PlayerGroup1.Visible = True
                ' Height 195 here is the value randomplyer compares against when it decides
                ' whether to auto-open a deck.
                PlayerGroup1.Size = New Size(217, 195)


                ChordsDJList1.Visible = True

            End If

            If ViewReprod2.CheckState = CheckState.Checked Then

                cmplayer2.Visible = True
                PlayerGroup2.Visible = True
                PlayerGroup2.Size = New Size(217, 195)
                ChordsDJList2.Visible = True

            End If

            If ViewReprod3.CheckState = CheckState.Checked Then

                cmplayer3.Visible = True
                PlayerGroup3.Visible = True
                PlayerGroup3.Size = New Size(217, 195)
                ChordsDJList3.Visible = True

            End If

            If ViewReprod4.CheckState = CheckState.Checked Then

                cmplayer4.Visible = True
                PlayerGroup4.Visible = True
                PlayerGroup4.Size = New Size(217, 195)
                ChordsDJList4.Visible = True

            End If

            ' Decks 5 to 8 repeat the same three visibility changes and size.
            If ViewReprod5.CheckState = CheckState.Checked Then
                cmplayer5.Visible = True
                PlayerGroup5.Visible = True
                PlayerGroup5.Size = New Size(217, 195)
                ChordsDJList5.Visible = True

            End If

            If ViewReprod6.CheckState = CheckState.Checked Then
                cmplayer6.Visible = True
                PlayerGroup6.Visible = True
                PlayerGroup6.Size = New Size(217, 195)
                ChordsDJList6.Visible = True

            End If


            If ViewReprod7.CheckState = CheckState.Checked Then
                cmplayer7.Visible = True
                PlayerGroup7.Visible = True
                PlayerGroup7.Size = New Size(217, 195)
                ChordsDJList7.Visible = True

            End If


            ' Deck 8 is handled last, so an exception on any earlier deck leaves it unopened even
            ' when ViewReprod8 is checked.
            If ViewReprod8.CheckState = CheckState.Checked Then
                cmplayer8.Visible = True
                PlayerGroup8.Visible = True
                PlayerGroup8.Size = New Size(217, 195)
                ChordsDJList8.Visible = True

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Performs the same steps as display, deck for deck, with the same 217 by 195 size and the
    ''' same swallowed errors.
    ''' </summary>
    Sub display2()

        Try


            ' Each deck is checked independently, so any mix of checked boxes opens exactly those
            ' decks.
            If ViewReprod1.CheckState = CheckState.Checked Then

                cmplayer1.Visible = True
                PlayerGroup1.Visible = True
                PlayerGroup1.Size = New Size(217, 195)


                ChordsDJList1.Visible = True

            End If

            If ViewReprod2.CheckState = CheckState.Checked Then

                cmplayer2.Visible = True
                PlayerGroup2.Visible = True
                PlayerGroup2.Size = New Size(217, 195)
                ChordsDJList2.Visible = True

            End If

            If ViewReprod3.CheckState = CheckState.Checked Then

                cmplayer3.Visible = True
                PlayerGroup3.Visible = True
                PlayerGroup3.Size = New Size(217, 195)
                ChordsDJList3.Visible = True

            End If

            If ViewReprod4.CheckState = CheckState.Checked Then

                cmplayer4.Visible = True
                PlayerGroup4.Visible = True
                PlayerGroup4.Size = New Size(217, 195)
                ChordsDJList4.Visible = True

            End If

            If ViewReprod5.CheckState = CheckState.Checked Then
                cmplayer5.Visible = True
                PlayerGroup5.Visible = True
                PlayerGroup5.Size = New Size(217, 195)
                ChordsDJList5.Visible = True

            End If

            If ViewReprod6.CheckState = CheckState.Checked Then
                cmplayer6.Visible = True
                PlayerGroup6.Visible = True
                PlayerGroup6.Size = New Size(217, 195)
                ChordsDJList6.Visible = True

            End If


            If ViewReprod7.CheckState = CheckState.Checked Then
                cmplayer7.Visible = True
                PlayerGroup7.Visible = True
                PlayerGroup7.Size = New Size(217, 195)
                ChordsDJList7.Visible = True

            End If


            ' As in display, deck 8 is opened only if decks 1 to 7 went through without an
            ' exception.
            If ViewReprod8.CheckState = CheckState.Checked Then
                cmplayer8.Visible = True
                PlayerGroup8.Visible = True
                PlayerGroup8.Size = New Size(217, 195)
                ChordsDJList8.Visible = True

            End If
        Catch
        End Try
    End Sub


End Class

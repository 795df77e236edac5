' Arranges, shrinks and hides the eight media-player decks on the CPlayer form, and starts
' playback on deck 1. arranger2 tiles the players and their groups in a four-by-two grid.
' arranger3 shrinks the players and hides their playlists, and displayer and sfwebdisplayer hide
' most decks. player1 picks a track from ChordsDJList1 according to the randomplayers, randomItems
' and RepeatCB1 check boxes, loads it into cmplayer1 and into the cmplayer1 on CreatePic5, updates
' the Pause1/Unpause1 buttons and labels, and starts Timer1 and Timer7. arranger3 and player1 run
' inside Try blocks with empty Catch clauses, so an exception ends them without any message.
Option Compare Text
Imports WMPLib
Imports AxWMPLib
Imports System.Drawing.Text
Imports System.Drawing.Graphics
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.VBMath
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Security
Imports System.Environment
Imports System.Net.Mail

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tiles the eight decks in four columns and two rows. The groups start at x 0, 217, 434 and
    ''' 650, with the top row at y 25 and the bottom row at y 329. Each PlayerGroup is 217 by 195,
    ''' so neighbouring groups in a row sit side by side. Every player control gets 868 by 360, and
    ''' every playlist gets 868 by 240 at (32, 375), the same values for each deck.
    ''' </summary>
    Public Sub arranger2()

        Me.cmplayer1.Visible = True
        Me.cmplayer1.Location = New Point(0, 25)
        Me.cmplayer1.Size = New Size((868), (360))
        Me.ChordsDJList1.Location = New Point(32, 375)
        Me.ChordsDJList1.Size = New Size(868, 240)
        PlayerGroup1.Location = New Point((0), (25))
        PlayerGroup1.Size = New Size(217, 195)

        Me.cmplayer2.Visible = True
        cmplayer2.Location = New Point((217), (25))
        cmplayer2.Size = New Size((868), (360))
        ChordsDJList2.Location = New Point(32, 375)
        ChordsDJList2.Size = New Size(868, 240)
        PlayerGroup2.Location = New Point((217), (25))
        PlayerGroup2.Size = New Size(217, 195)

        Me.cmplayer3.Visible = True
        cmplayer3.Location = New Point(434, 25)
        cmplayer3.Size = New Size((868), (360))
        ChordsDJList3.Location = New Point(32, 375)
        ChordsDJList3.Size = New Size(868, 240)
        PlayerGroup3.Location = New Point((434), (25))
        PlayerGroup3.Size = New Size(217, 195)

        Me.cmplayer4.Visible = True
        cmplayer4.Location = New Point(650, 25)
        cmplayer4.Size = New Size((868), (360))
        ChordsDJList4.Location = New Point(32, 375)
        ChordsDJList4.Size = New Size(868, 240)
        PlayerGroup4.Location = New Point((650), (25))
        PlayerGroup4.Size = New Size(217, 195)

        Me.cmplayer5.Visible = True
        ' The second row starts here: the top-row groups end at 25 + 195 = 220, and player 5 and
        ' its group are placed at y 329.
        cmplayer5.Location = New Point(0, 329)
        cmplayer5.Size = New Size((868), (360))
        ChordsDJList5.Location = New Point(32, 375)
        ChordsDJList5.Size = New Size(868, 240)
        PlayerGroup5.Location = New Point((0), (329))
        PlayerGroup5.Size = New Size(217, 195)

        Me.cmplayer6.Visible = True
        cmplayer6.Location = New Point((217), (332))
        cmplayer6.Size = New Size((868), (360))
        ChordsDJList6.Location = New Point(32, 375)
        ChordsDJList6.Size = New Size(868, 240)
        PlayerGroup6.Location = New Point((217), (329))
        PlayerGroup6.Size = New Size(217, 195)

        Me.cmplayer7.Visible = True
        cmplayer7.Location = New Point((434), (332))
        cmplayer7.Size = New Size((868), (360))
        ChordsDJList7.Location = New Point(32, 375)
        ChordsDJList7.Size = New Size(868, 240)
        PlayerGroup7.Location = New Point((434), (329))
        PlayerGroup7.Size = New Size(217, 195)

        Me.cmplayer8.Visible = True
        cmplayer8.Location = New Point((650), (332))
        cmplayer8.Size = New Size((868), (360))
        ChordsDJList8.Location = New Point(32, 375)
        ChordsDJList8.Size = New Size(868, 240)
        PlayerGroup8.Location = New Point((650), (329))
        PlayerGroup8.Size = New Size(217, 195)

    End Sub

    ''' <summary>
    ''' Switches the decks to a compact view: every player becomes 217 by 197 and every playlist is
    ''' hidden. Lists 2 to 8 are first resized to 217 by 108, while list 1 keeps its size. No
    ''' location is set, so the positions given earlier, for example by arranger2, stay as they
    ''' were.
    ''' </summary>
    Public Sub arranger3()
        ' The Catch is empty, so if any assignment throws, the decks after it are left unchanged
        ' and the caller sees no error.
        Try
            Me.cmplayer1.Visible = True
            Me.cmplayer1.Size = New Size((217), (197))

            Me.ChordsDJList1.Visible = False

            Me.cmplayer2.Visible = True
            cmplayer2.Size = New Size((217), (197))
            ChordsDJList2.Size = New Size((217), (108))

            ChordsDJList2.Visible = False

            Me.cmplayer3.Visible = True
            cmplayer3.Size = New Size((217), (197))
            ChordsDJList3.Size = New Size((217), (108))

            ChordsDJList3.Visible = False

            Me.cmplayer4.Visible = True
            cmplayer4.Size = New Size((217), (197))
            ChordsDJList4.Size = New Size((217), (108))

            ChordsDJList4.Visible = False

            Me.cmplayer5.Visible = True
            cmplayer5.Size = New Size((217), (197))
            ChordsDJList5.Size = New Size((217), (108))

            ChordsDJList5.Visible = False

            Me.cmplayer6.Visible = True
            cmplayer6.Size = New Size((217), (197))
            ChordsDJList6.Size = New Size((217), (108))

            ChordsDJList6.Visible = False

            Me.cmplayer7.Visible = True
            cmplayer7.Size = New Size((217), (197))
            ChordsDJList7.Size = New Size((217), (108))

            ChordsDJList7.Visible = False

            Me.cmplayer8.Visible = True
            cmplayer8.Size = New Size((217), (197))
            ChordsDJList8.Size = New Size((217), (108))

            ChordsDJList8.Visible = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides players 1 to 4 and 6 to 8; cmplayer5's visibility is not touched, and the playlists
    ''' and progress bars keep their state.
    ''' </summary>
    Public Sub sfwebdisplayer()
        Me.cmplayer1.Visible = False
        Me.cmplayer2.Visible = False
        Me.cmplayer3.Visible = False
        Me.cmplayer4.Visible = False
        Me.cmplayer6.Visible = False
        Me.cmplayer7.Visible = False
        Me.cmplayer8.Visible = False
    End Sub

    ''' <summary>
    ''' Hides the same players as sfwebdisplayer, leaving cmplayer5 untouched again, and also hides
    ''' all eight playlists and all eight progress bars.
    ''' </summary>
    Public Sub displayer()
        Me.cmplayer1.Visible = False
        Me.cmplayer2.Visible = False
        Me.cmplayer3.Visible = False
        Me.cmplayer4.Visible = False
        Me.cmplayer6.Visible = False
        Me.cmplayer7.Visible = False
        Me.cmplayer8.Visible = False
        Me.ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False
        ' Only this method hides the progress bars; sfwebdisplayer leaves them as they are.
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
        ProgressBar3.Visible = False
        ProgressBar4.Visible = False
        ProgressBar5.Visible = False
        ProgressBar6.Visible = False
        ProgressBar7.Visible = False
        ProgressBar8.Visible = False
    End Sub

    ''' <summary>
    ''' Starts or restarts deck 1. The chosen entry of ChordsDJList1 is used directly as the media
    ''' URL for both cmplayer1 and CreatePic5.cmplayer1, but only the first control gets its volume
    ''' from the slider. The mode is tested in order: randomplayers, then randomItems, then plain
    ''' playback of the current selection. Each mode has a RepeatCB1 case that reloads the current
    ''' selection.
    ''' </summary>
    Public Sub player1()
        ' The deck shows as playing and its timers run only when the playlist has tracks.
        If Me.ChordsDJList1.Items.Count > 0 Then
            ' This block runs before any track is chosen. So for every non-empty list the pause
            ' button shows and Timer1/Timer7 run, even in paths below that end without loading a
            ' track.
            My.Forms.Menu.Unpause.Enabled = True
            Pause1.Visible() = True
            Unpause1.Visible() = False

            If My.Forms.Player1.Visible Then
                ' matchPlayersIcons is called only while the Player1 form is shown, here and in
                ' each branch below.
                matchPlayersIcons()
            End If

            Timer1.Enabled = True
            Timer7.Enabled = True
        End If
        ' Auto volume puts player 1's slider, CreatePic15.TrackBar1, back to 100. The volume sent
        ' to the player is read from that slider here and in every path below.
        If CheckBoxPly1AutVol.CheckState = CheckState.Checked Then
            CreatePic15.TrackBar1.Value = 100
            Me.cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
        End If

        ' Everything below runs in a Try with an empty Catch, and the inner Try blocks of the
        ' plain path are empty as well, so a failure in track selection ends the call quietly.
        Try
            ' With an empty list nothing is played. The method returns if Timer97 is running;
            ' otherwise it turns Timer98 off if that timer is running. If neither timer runs,
            ' control falls through to the end.
            If Me.ChordsDJList1.Items.Count = 0 Then
                If Timer97.Enabled = True Then
                    Exit Sub
                ElseIf Timer98.Enabled = True Then
                    Timer98.Enabled = False
                    Exit Sub
                End If
            Else
                ' Random-deck mode: with RepeatCB1 set, the current selection is reloaded;
                ' otherwise the choice is handed to randomplyer.
                If randomplayers.CheckState = CheckState.Checked Then
                    If RepeatCB1.Checked Then
                        ' TCount is refreshed with the item count before it is tested.
                        TCount.Text = Me.ChordsDJList1.Items.Count
                        ' This is a string comparison under Option Compare Text. A positive count
                        ' such as "12" begins with a digit from 1 to 9, which sorts after "0", so
                        ' the test is true whenever the list has items, as this branch already
                        ' requires.
                        If TCount.Text > "0" Then
                            Pause1.Visible() = True
                            Unpause1.Visible() = False
                            If My.Forms.Player1.Visible Then
                                matchPlayersIcons()
                            End If
                            Me.cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                            ' Assigning URL loads the selected entry into the control; Update and
                            ' Refresh then repaint both player controls.
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Me.cmplayer1.Update()
                            Me.cmplayer1.Refresh()
                            CreatePic5.cmplayer1.Update()
                            CreatePic5.cmplayer1.Refresh()
                            ' Start on a timer that is already enabled has no further effect, and
                            ' both timers may already be on from the block at the top.
                            Timer1.Start()
                            Timer7.Start()
                        End If
                    Else
                        randomplyer()
                    End If
                ElseIf randomItems.CheckState = CheckState.Checked Then

                    ' Random-item mode: RepeatCB1 again reloads the current selection; otherwise a
                    ' random entry is picked below.
                    If RepeatCB1.Checked = True Then
                        TCount.Text = Me.ChordsDJList1.Items.Count
                        If TCount.Text > "0" Then
                            Pause1.Visible() = True
                            Unpause1.Visible() = False
                            If My.Forms.Player1.Visible Then
                                matchPlayersIcons()
                            End If
                            Me.cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Me.cmplayer1.Update()
                            Me.cmplayer1.Refresh()
                            CreatePic5.cmplayer1.Update()
                            CreatePic5.cmplayer1.Refresh()
                            Timer1.Start()
                            Timer7.Start()
                        End If
                    Else
                        Dim selectedIndex As Integer = Me.ChordsDJList1.SelectedIndex
                        Dim total As Integer
                        ' CStr of an empty selection gives an empty string, so this detects that
                        ' no item is selected and selects the first one; the string "0" is
                        ' converted to index 0.
                        If CStr(Me.ChordsDJList1.SelectedItem) = "" Then
                            Me.ChordsDJList1.SelectedIndex = "0"
                            ' Both timer branches jump to Sel0, which is where execution goes
                            ' without a jump anyway. The only effect of the ElseIf is that Timer98
                            ' is switched off when Timer97 is not running.
                            If Timer97.Enabled = True Then
                                GoTo Sel0
                            ElseIf Timer98.Enabled = True Then
                                Timer98.Enabled = False
                                GoTo Sel0
                            End If
                        End If
Sel0:
                        Try
                            selectedIndex = Me.ChordsDJList1.SelectedIndex
                            ' The generator is created anew on every call and is seeded from a Guid.
                            Dim rand As New Random(Guid.NewGuid().GetHashCode())
                            ' The count passes through a String and back into the Integer total;
                            ' its value does not change.
                            Dim total2 As Integer = Me.ChordsDJList1.Items.Count
                            Dim total1 As String = total2

                            total = total1

                            ' The upper bound of Next is exclusive, so the draw is 1 to total
                            ' inclusive, stored as text. Example: with 5 items, Next(1, 6) may
                            ' return 3; randomnum then shows "3", and the next line selects index
                            ' 2, the third entry.
                            randomnum.Text = rand.Next(1, total + 1)
                            Me.ChordsDJList1.SelectedIndex = randomnum.Text - 1
                            Pause1.Visible() = True
                            Unpause1.Visible() = False
                            If My.Forms.Player1.Visible Then
                                matchPlayersIcons()
                            End If
                            Me.cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Me.cmplayer1.Update()
                            Me.cmplayer1.Refresh()
                            CreatePic5.cmplayer1.Update()
                            CreatePic5.cmplayer1.Refresh()
                            SelectionRunning.Text = Me.ChordsDJList1.SelectedItem
                            ' indexingNum1 shows the position counted from 1, so index 2 appears
                            ' as 3.
                            indexingNum1.Text = Me.ChordsDJList1.SelectedIndex + 1
                            TCount.Text = Me.ChordsDJList1.Items.Count

                            ' 195 is the height arranger2 gives the group. When the group has any
                            ' other height and AutoOpenPlayers is checked, Groupdown is swapped
                            ' for GroupUp and Timer50 is enabled.
                            If PlayerGroup1.Height <> 195 Then
                                If AutoOpenPlayers.Checked Then
                                    Groupdown.Visible() = False
                                    Timer50.Enabled = True
                                    GroupUp.Visible() = True
                                End If
                            End If

                            Timer1.Start()
                            Timer7.Start()
                        Catch
                            Pause1.Visible() = True
                            Unpause1.Visible() = False
                            If My.Forms.Player1.Visible Then
                                matchPlayersIcons()
                            End If
                            Me.cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Me.cmplayer1.Update()
                            Me.cmplayer1.Refresh()
                            CreatePic5.cmplayer1.Update()
                            CreatePic5.cmplayer1.Refresh()
                            SelectionRunning.Text = Me.ChordsDJList1.SelectedItem
                            indexingNum1.Text = Me.ChordsDJList1.SelectedIndex + 1
                            TCount.Text = Me.ChordsDJList1.Items.Count
                            If PlayerGroup1.Height <> 195 Then
                                If AutoOpenPlayers.Checked Then
                                    Groupdown.Visible() = False
                                    Timer50.Enabled = True
                                    GroupUp.Visible() = True
                                End If
                            End If
                            Timer1.Start()
                            Timer7.Start()
                        End Try
                    End If
                Else
                    ' Plain mode: plays the current selection of ChordsDJList1.
                    Try
                        ' With nothing selected, the first entry is selected but no track is
                        ' loaded. Both timer branches jump to sel1 at the end of the method, and
                        ' when neither timer runs the If simply ends, so playback waits for a
                        ' later call.
                        If CStr(Me.ChordsDJList1.SelectedItem) = "" Then
                            Me.ChordsDJList1.SelectedIndex = "0"
                            If Timer97.Enabled = True Then
                                GoTo sel1
                            ElseIf Timer98.Enabled = True Then
                                Timer98.Enabled = False
                                GoTo sel1
                            End If
                        Else
                            Try
                                ' With RepeatCB1 set, the selection is reloaded without touching
                                ' the SelectionRunning, indexingNum1 or trackPlayer1Notplay labels
                                ' or the group, and the method is left at once.
                                If RepeatCB1.Checked = True Then
                                    TCount.Text = Me.ChordsDJList1.Items.Count
                                    If TCount.Text > "0" Then
                                        Pause1.Visible() = True
                                        Unpause1.Visible() = False
                                        If My.Forms.Player1.Visible Then
                                            matchPlayersIcons()
                                        End If
                                        Me.cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                                        Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                                        CreatePic5.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                                        Me.cmplayer1.Update()
                                        Me.cmplayer1.Refresh()
                                        CreatePic5.cmplayer1.Update()
                                        CreatePic5.cmplayer1.Refresh()
                                        Timer1.Start()
                                        Timer7.Start()
                                        Exit Sub
                                    End If
                                Else
                                    Pause1.Visible() = True
                                    Unpause1.Visible() = False
                                    If My.Forms.Player1.Visible Then
                                        matchPlayersIcons()
                                    End If
                                    Me.cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
                                    Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                                    CreatePic5.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                                    Me.cmplayer1.Update()
                                    Me.cmplayer1.Refresh()
                                    CreatePic5.cmplayer1.Update()
                                    CreatePic5.cmplayer1.Refresh()
                                    SelectionRunning.Text = Me.ChordsDJList1.SelectedItem
                                    indexingNum1.Text = Me.ChordsDJList1.SelectedIndex + 1
                                    TCount.Text = Me.ChordsDJList1.Items.Count
                                    ' trackPlayer1Notplay is set only in this plain, non-repeat
                                    ' path, and it receives the item count.
                                    trackPlayer1Notplay.Text = Me.ChordsDJList1.Items.Count

                                    If PlayerGroup1.Height <> 195 Then
                                        If AutoOpenPlayers.Checked Then
                                            Groupdown.Visible() = False
                                            Timer50.Enabled = True
                                            GroupUp.Visible() = True
                                        End If
                                    End If

                                    Timer1.Start()
                                    Timer7.Start()
                                End If
                            Catch
                            End Try
                        End If
                    Catch
                    End Try
                End If
            End If
        Catch
        End Try

' Target of the GoTo jumps in the plain and random-item paths; reaching it just ends the method.
sel1:

    End Sub
End Class

' Handlers on the CPlayer form for up to eight media players. Pressing Enter in list boxes 3 to 8
' loads the selected item into an embedded player at its slider's volume and starts two timers.
' The "select all" check boxes tick the per-player moving or bounce boxes, but only for players
' whose ViewReprod box is ticked. PlayerTimActv starts or stops the eight bounce timers, and each
' tick moves a PlayerGroup and its ChordsDJList to random points every PlayerT seconds.
' ScreenBrowserCall switches the Screener form between a sizable browser layout and a borderless
' picture layout. Every handler catches and discards any exception.
Option Compare Text
Imports System.Media
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports Microsoft.Win32
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Math
Imports WMPLib

Imports Microsoft.DirectX
Imports Microsoft.DirectX.DirectInput
Imports Microsoft.DirectX.AudioVideoPlayback
Imports ShockwaveFlashObjects
Imports System.ServiceProcess
Imports AxShockwaveFlashObjects
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.Devices
Imports System.Windows.Forms.ToolTip
Imports System.Net.Sockets
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter loads CreateListBox3's selected item into CreatePic11's player at
    ''' SoundMediaTrackBar3's volume, then starts Timer112 and Timer120. List box n uses timers
    ''' 109+n and 117+n throughout, so list 3 maps to 112 and 120.
    ''' </summary>
    Sub CreateListBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox3.KeyPress
        Try
            ' Asc returns the character code, and Keys.Enter has the value 13, the code of the
            ' carriage return sent by the Enter key, so other keys do nothing.
            If Asc(e.KeyChar) = Keys.Enter Then
                ' Only an empty SelQty3 blocks loading. The selection is not checked, so an empty
                ' selection still reaches the URL assignment, and any error there is swallowed by
                ' the Catch.
                If SelQty3.Text = "" Then
                Else
                    ' Volume is set before URL so the new item starts at the slider's level rather
                    ' than the previous one.
                    CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
                    CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem

                    ' Both timers start only after the URL is assigned. If that assignment throws,
                    ' neither timer starts.
                    Timer112.Start()
                    Timer120.Start()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as list box 3, shifted by one: CreatePic12, SoundMediaTrackBar4, Timer113 and Timer121
    ''' (109+4 and 117+4).
    ''' </summary>
    Sub CreateListBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox4.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                If SelQty4.Text = "" Then
                Else
                    CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
                    CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem

                    Timer113.Start()
                    Timer121.Start()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' List box 5 drives CreatePic13 with SoundMediaTrackBar5 and starts Timer114 and Timer122.
    ''' </summary>
    Sub CreateListBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox5.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                If SelQty5.Text = "" Then
                Else
                    CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
                    CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem

                    Timer114.Start()
                    Timer122.Start()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' List box 6 drives CreatePic14 with SoundMediaTrackBar6 and starts Timer115 and Timer123.
    ''' </summary>
    Sub CreateListBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox6.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                If SelQty6.Text = "" Then
                Else
                    CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                    CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem

                    Timer115.Start()
                    Timer123.Start()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' List box 7 drives CreatePic15 with SoundMediaTrackBar7 and starts Timer116 and Timer124.
    ''' </summary>
    Sub CreateListBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox7.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                If SelQty7.Text = "" Then
                Else
                    CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                    CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem

                    Timer116.Start()
                    Timer124.Start()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' List box 8 drives CreatePic16 and starts Timer117 and Timer125. Unlike the others, it sets
    ''' settings.volume and URL on CreatePic16's cmplayer1 member.
    ''' </summary>
    Sub CreateListBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox8.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                If SelQty8.Text = "" Then
                Else
                    CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                    CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem

                    Timer117.Start()
                    Timer125.Start()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Checking ticks movingP1 to movingP8 only where the matching ViewReprod box is ticked.
    ''' Players whose ViewReprod is not ticked keep their current movingP state rather than being
    ''' cleared. Unchecking clears all eight regardless of ViewReprod.
    ''' </summary>
    Sub SelectAllpMoving_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllpMoving.CheckedChanged
        Try
            If SelectAllpMoving.CheckState = CheckState.Checked Then
                If ViewReprod1.CheckState = CheckState.Checked Then
                    movingP1.CheckState = CheckState.Checked
                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    movingP2.CheckState = CheckState.Checked
                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    movingP3.CheckState = CheckState.Checked
                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    movingP4.CheckState = CheckState.Checked
                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    movingP5.CheckState = CheckState.Checked
                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    movingP6.CheckState = CheckState.Checked
                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    movingP7.CheckState = CheckState.Checked
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    movingP8.CheckState = CheckState.Checked
                End If
            Else
                ' Setting CheckState raises each box's own CheckedChanged event only when its
                ' state actually changes, so boxes that are already clear fire nothing.
                movingP1.CheckState = CheckState.Unchecked
                movingP2.CheckState = CheckState.Unchecked
                movingP3.CheckState = CheckState.Unchecked
                movingP4.CheckState = CheckState.Unchecked
                movingP5.CheckState = CheckState.Unchecked
                movingP6.CheckState = CheckState.Unchecked
                movingP7.CheckState = CheckState.Unchecked
                movingP8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    'PLAYERS BOUNCING


    Sub SelectAllmPlayers_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllmPlayers.CheckedChanged
        ' Same rule as SelectAllpMoving, applied to the playerbounce boxes. The bounce timer ticks
        ' test these boxes, so clearing them here stops movement on the next tick even while the
        ' timers keep running.
        Try
            If SelectAllmPlayers.CheckState = CheckState.Checked Then
                If ViewReprod1.CheckState = CheckState.Checked Then
                    playerbounce1.CheckState = CheckState.Checked
                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    playerbounce2.CheckState = CheckState.Checked
                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    playerbounce3.CheckState = CheckState.Checked
                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    playerbounce4.CheckState = CheckState.Checked
                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    playerbounce5.CheckState = CheckState.Checked
                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    playerbounce6.CheckState = CheckState.Checked
                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    playerbounce7.CheckState = CheckState.Checked
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    playerbounce8.CheckState = CheckState.Checked
                End If
            Else
                playerbounce1.CheckState = CheckState.Unchecked
                playerbounce2.CheckState = CheckState.Unchecked
                playerbounce3.CheckState = CheckState.Unchecked
                playerbounce4.CheckState = CheckState.Unchecked
                playerbounce5.CheckState = CheckState.Unchecked
                playerbounce6.CheckState = CheckState.Unchecked
                playerbounce7.CheckState = CheckState.Unchecked
                playerbounce8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Moves PlayerGroup1 and ChordsDJList1 to new random points while playerbounce1 is ticked.
    ''' When it is not ticked, the timer keeps firing but each tick does nothing.
    ''' </summary>
    Sub Timer156_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer156.Tick
        Try
            If playerbounce1.CheckState = CheckState.Checked Then
                ' The interval is reread from PlayerT1 on every tick, in seconds, so "3" becomes
                ' 3000 ms for the next tick. The first tick after Start uses whatever interval the
                ' timer already had. Non-numeric text makes CInt throw, which skips the move for
                ' that tick.
                Timer156.Interval() = CInt(PlayerT1.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                ' Each Random is seeded from a fresh Guid's hash, so instances built in the same
                ' instant do not share a clock-based seed.
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                ' Next(0, 900) returns 0 to 899. The odd-numbered values come from rp1 and the
                ' even-numbered ones from rp2, so each PlayerGroup X uses only rp1's draws and
                ' each Y only rp2's.
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                ' X = l1+l3-l5 and Y = l2-l4+l6 each range from -899 to 1797. Negative values
                ' place the group partly past the left or top edge. Example: with l1 to l6 = 100,
                ' 200, 300, 400, 500, 600, the point is (100+300-500, 200-400+600) = (-100, 400).
                PlayerGroup1.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' The list gets a different mix of the same six values, so it lands apart from the
                ' group. With 100 to 600 it is (600+500-400, 200-300+100) = (700, 0).
                ChordsDJList1.Location = New Point(l6 + l5 - l4, l2 - l3 + l1)
            End If
        Catch
        End Try
    End Sub

    'timer activer
    Sub PlayerTimActv_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerTimActv.CheckedChanged
        ' Acts only at the moment PlayerTimActv changes. When checked, for each visible player n
        ' it starts Timer(155+n) if playerbounce n is ticked and stops it otherwise. Timers of
        ' players whose ViewReprod is clear are left running or stopped as they were. Ticking
        ' playerbounce boxes later does not start timers until this box is toggled again.
        Try
            If PlayerTimActv.CheckState = CheckState.Checked Then
                If ViewReprod1.CheckState = CheckState.Checked Then
                    If playerbounce1.CheckState = CheckState.Checked Then
                        Timer156.Start()
                    Else
                        Timer156.Stop()
                    End If

                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    If playerbounce2.CheckState = CheckState.Checked Then
                        Timer157.Start()
                    Else
                        Timer157.Stop()
                    End If

                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    If playerbounce3.CheckState = CheckState.Checked Then
                        Timer158.Start()
                    Else
                        Timer158.Stop()
                    End If

                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    If playerbounce4.CheckState = CheckState.Checked Then
                        Timer159.Start()
                    Else
                        Timer159.Stop()
                    End If

                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    If playerbounce5.CheckState = CheckState.Checked Then
                        Timer160.Start()
                    Else
                        Timer160.Stop()
                    End If

                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    If playerbounce6.CheckState = CheckState.Checked Then
                        Timer161.Start()
                    Else
                        Timer161.Stop()
                    End If

                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    If playerbounce7.CheckState = CheckState.Checked Then
                        Timer162.Start()
                    Else
                        Timer162.Stop()
                    End If
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    If playerbounce8.CheckState = CheckState.Checked Then
                        Timer163.Start()
                    Else
                        Timer163.Stop()
                    End If
                End If

            Else
                ' The box is already unchecked in this branch, so the assignment changes no state
                ' and raises no second event. All eight timers then stop regardless of ViewReprod.
                PlayerTimActv.CheckState = CheckState.Unchecked
                Timer156.Stop()
                Timer157.Stop()
                Timer158.Stop()
                Timer159.Stop()
                Timer160.Stop()
                Timer161.Stop()
                Timer162.Stop()
                Timer163.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors this box onto the Menu form's ScreenBrowserCall so both stay in step, and rearranges
    ''' Screener between a browser layout (checked) and a full picture layout (unchecked).
    ''' </summary>
    Sub ScreenBrowserCall_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScreenBrowserCall.CheckedChanged
        Try
            If ScreenBrowserCall.CheckState = CheckState.Checked Then
                My.Forms.Menu.ScreenBrowserCall.CheckState = CheckState.Checked
                ' VB's = Nothing comparison on strings is also true for an empty string. With no
                ' address, the picture and player panel are hidden and undocked, leaving the
                ' browser area, and ScreenPlayerCall is disabled.
                If mainWebNavtxt.Text = Nothing Then
                    Screener.Show()
                    Screener.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                    Screener.ScreenPic.Visible = False
                    Screener.ScreenPic.Dock = DockStyle.None
                    Screener.MainCmMediaPlayer.Dock = DockStyle.None
                    Screener.PlayerPanel.Dock = DockStyle.None
                    Screener.PlayerPanel.Visible = False
                    ScreenPlayerCall.Enabled = False
                Else
                    ' With an address present, only the border style changes and both call buttons
                    ' are enabled. The Screener docking is left as it was.
                    Screener.Show()
                    Screener.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                    ScreenPictureCall.Enabled = True
                    ScreenPlayerCall.Enabled = True
                End If
            Else
                ' Going borderless, the picture is docked to fill and shown. PlayerPanel
                ' visibility and MainCmMediaPlayer docking are not restored here, so they keep
                ' whatever state the checked branch left.
                Screener.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                ScreenBrowserCall.CheckState = CheckState.Unchecked
                My.Forms.Menu.ScreenBrowserCall.CheckState = CheckState.Unchecked
                Screener.ScreenPic.Dock = DockStyle.Fill
                Screener.ScreenPic.Visible = True
                ScreenPictureCall.Enabled = True
                ScreenPlayerCall.Enabled = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Bounce tick for player 2, read from playerbounce2 and PlayerT2, with the same PlayerGroup
    ''' formula as Timer156.
    ''' </summary>
    Sub Timer157_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer157.Tick
        Try
            If playerbounce2.CheckState = CheckState.Checked Then
                Timer157.Interval() = CInt(PlayerT2.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                PlayerGroup2.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' The list uses (l6+l4-l5, l2-l3+l1). With l1 to l6 = 100 to 600, this gives
                ' (600+400-500, 200-300+100) = (500, 0).
                ChordsDJList2.Location = New Point(l6 + l4 - l5, l2 - l3 + l1)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bounce tick for player 3, driven by playerbounce3 and PlayerT3, with the same group formula.
    ''' </summary>
    Sub Timer158_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer158.Tick
        Try
            If playerbounce3.CheckState = CheckState.Checked Then
                Timer158.Interval() = CInt(PlayerT3.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                PlayerGroup3.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' The list uses (l5+l2-l4, l6-l3+l1), so its X mixes draws from both generators.
                ' With 100 to 600: (500+200-400, 600-300+100) = (300, 400).
                ChordsDJList3.Location = New Point(l5 + l2 - l4, l6 - l3 + l1)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bounce tick for player 4, driven by playerbounce4 and PlayerT4.
    ''' </summary>
    Sub Timer159_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer159.Tick
        Try
            If playerbounce4.CheckState = CheckState.Checked Then
                Timer159.Interval() = CInt(PlayerT4.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                PlayerGroup4.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' The list uses (l1+l5-l4, l2-l3+l6). With 100 to 600: (100+500-400, 200-300+600)
                ' = (200, 500).
                ChordsDJList4.Location = New Point(l1 + l5 - l4, l2 - l3 + l6)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bounce tick for player 5, driven by playerbounce5 and PlayerT5.
    ''' </summary>
    Sub Timer160_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer160.Tick
        Try
            If playerbounce5.CheckState = CheckState.Checked Then
                Timer160.Interval() = CInt(PlayerT5.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                PlayerGroup5.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' The list uses (l6+l5-l1, l2-l3+l4). With 100 to 600: (600+500-100, 200-300+400)
                ' = (1000, 300).
                ChordsDJList5.Location = New Point(l6 + l5 - l1, l2 - l3 + l4)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bounce tick for player 6, driven by playerbounce6 and PlayerT6.
    ''' </summary>
    Sub Timer161_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer161.Tick
        Try
            If playerbounce6.CheckState = CheckState.Checked Then
                Timer161.Interval() = CInt(PlayerT6.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                PlayerGroup6.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' The list uses (l6+l5-l2, l4-l3+l1). With 100 to 600: (600+500-200, 400-300+100)
                ' = (900, 200).
                ChordsDJList6.Location = New Point(l6 + l5 - l2, l4 - l3 + l1)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bounce tick for player 7, driven by playerbounce7 and PlayerT7.
    ''' </summary>
    Sub Timer162_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer162.Tick
        Try
            If playerbounce7.CheckState = CheckState.Checked Then
                Timer162.Interval() = CInt(PlayerT7.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                PlayerGroup7.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' The Y here is the same expression as PlayerGroup7's, so the list and the group
                ' always share a vertical position and differ only in X. With 100 to 600 the list
                ' sits at (300, 400) and the group at (-100, 400).
                ChordsDJList7.Location = New Point(l1 + l5 - l3, l2 - l4 + l6)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bounce tick for player 8, driven by playerbounce8 and PlayerT8.
    ''' </summary>
    Sub Timer163_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer163.Tick
        Try
            If playerbounce8.CheckState = CheckState.Checked Then
                Timer163.Interval() = CInt(PlayerT8.Text) * 1000
                Dim l1 As Integer
                Dim l2 As Integer
                Dim l3 As Integer
                Dim l4 As Integer
                Dim l5 As Integer
                Dim l6 As Integer
                Dim rp1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp3 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp4 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp5 As New Random(Guid.NewGuid().GetHashCode())
                Dim rp6 As New Random(Guid.NewGuid().GetHashCode())
                l1 = rp1.Next(0, 900)
                l2 = rp2.Next(0, 900)
                l3 = rp1.Next(0, 900)
                l4 = rp2.Next(0, 900)
                l5 = rp1.Next(0, 900)
                l6 = rp2.Next(0, 900)
                PlayerGroup8.Location = New Point(l1 + l3 - l5, l2 - l4 + l6)
                ' Uses the same list formula as Timer156, (l6+l5-l4, l2-l3+l1). With 100 to 600 it
                ' gives (700, 0).
                ChordsDJList8.Location = New Point(l6 + l5 - l4, l2 - l3 + l1)
            End If
        Catch
        End Try
    End Sub

End Class

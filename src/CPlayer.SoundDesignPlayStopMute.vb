Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'CheckBoxes VIEW PLAYERS AND LISTS EVENTS-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHidePlayers.CheckedChanged 'CheckBox2 VIEW AND HIDE PLAYERS
        ' Any exception is discarded. Visibility already set before the failure stays as it is.
        Try
            ' Here a check means hide. The menu form's box is set to the same state so both stay
            ' in step.
            If ViewHidePlayers.CheckState = CheckState.Checked Then
                My.Forms.Menu.ViewHidePlayers.CheckState = CheckState.Checked
                cmplayer1.Visible = False
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = False
            Else
                My.Forms.Menu.ViewHidePlayers.CheckState = CheckState.Unchecked
                ' On unhide, a player returns only when its ViewReprodN box is checked, so a
                ' player switched off there stays hidden.
                If ViewReprod1.CheckState = CheckState.Checked Then
                    cmplayer1.Visible = True
                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    cmplayer2.Visible = True
                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    cmplayer3.Visible = True
                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    cmplayer4.Visible = True
                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    cmplayer5.Visible = True
                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    cmplayer6.Visible = True
                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    cmplayer7.Visible = True
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    cmplayer8.Visible = True
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
    Public Sub ViewHideLists_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHideLists.CheckedChanged 'VIEW AND HIDE LISTS
        Try
            ' A check hides all eight lists. The menu form's box is set to match.
            If ViewHideLists.CheckState = CheckState.Checked Then
                My.Forms.Menu.ViewHideLists.CheckState = CheckState.Checked
                ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
            Else
                My.Forms.Menu.ViewHideLists.CheckState = CheckState.Unchecked

                ' Lists follow the same ViewReprodN boxes as the players, so a player and its list
                ' are shown together.
                If ViewReprod1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Visible = True
                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Visible = True
                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Visible = True
                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Visible = True
                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Visible = True
                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Visible = True
                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Visible = True
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Visible = True
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Player 2 drives PLAYLISTCOLOR.AxWindowsMediaPlayer1, players 3 to 7 drive CreatePic11 to
    ''' CreatePic15, and player 8 drives CreatePic16.cmplayer1. The mute, stop, play and volume
    ''' handlers all keep this mapping. Any exception is discarded, leaving the box as set whether
    ''' or not the player changed.
    ''' </summary>
    Public Sub MutePlayer2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MutePlayer2.CheckedChanged
        Try
            If MutePlayer2.CheckState = CheckState.Checked Then
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.mute = True
            Else
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    Public Sub MutePlayer3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MutePlayer3.CheckedChanged
        Try
            If MutePlayer3.CheckState = CheckState.Checked Then
                CreatePic11.AxWindowsMediaPlayer1.settings.mute = True
            Else
                CreatePic11.AxWindowsMediaPlayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    Public Sub MutePlayer4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MutePlayer4.CheckedChanged
        Try
            If MutePlayer4.CheckState = CheckState.Checked Then
                CreatePic12.AxWindowsMediaPlayer1.settings.mute = True
            Else
                CreatePic12.AxWindowsMediaPlayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    Public Sub MutePlayer5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MutePlayer5.CheckedChanged
        Try
            If MutePlayer5.CheckState = CheckState.Checked Then
                CreatePic13.AxWindowsMediaPlayer1.settings.mute = True
            Else
                CreatePic13.AxWindowsMediaPlayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    Public Sub MutePlayer6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MutePlayer6.CheckedChanged
        Try
            If MutePlayer6.CheckState = CheckState.Checked Then
                CreatePic14.AxWindowsMediaPlayer1.settings.mute = True
            Else
                CreatePic14.AxWindowsMediaPlayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    Public Sub MutePlayer7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MutePlayer7.CheckedChanged
        Try
            If MutePlayer7.CheckState = CheckState.Checked Then
                CreatePic15.AxWindowsMediaPlayer1.settings.mute = True
            Else
                CreatePic15.AxWindowsMediaPlayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Player 8 uses CreatePic16.cmplayer1, unlike the AxWindowsMediaPlayer1 control of players 2
    ''' to 7.
    ''' </summary>
    Public Sub MutePlayer8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MutePlayer8.CheckedChanged
        Try
            If MutePlayer8.CheckState = CheckState.Checked Then
                CreatePic16.cmplayer1.settings.mute = True
            Else
                CreatePic16.cmplayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    'END

    'CONTROL BUTTONS FOR EACH PLAYER-------------------------------------------
    Public Sub SoundMediaStop2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaStop2.Click
        Try
            Timer111.Stop()
            Timer119.Stop()
            ProgressBar17.Value = 0
            ' Stopping both timers and zeroing ProgressBar17 resets this player's display.
            ' Emptying the URL stops playback. The list selection is kept, so Play starts again
            ' from the same item.
            PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = ""

        Catch
        End Try
    End Sub
    Public Sub SoundMediaStop3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaStop3.Click
        Try
            Timer112.Stop()
            Timer120.Stop()
            ProgressBar18.Value = 0
            CreatePic11.AxWindowsMediaPlayer1.URL = ""

        Catch
        End Try
    End Sub
    Public Sub SoundMediaStop4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaStop4.Click
        Try
            Timer113.Stop()
            Timer121.Stop()
            ProgressBar19.Value = 0
            CreatePic12.AxWindowsMediaPlayer1.URL = ""

        Catch
        End Try
    End Sub
    Public Sub SoundMediaStop5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaStop5.Click
        Try
            Timer114.Stop()
            Timer122.Stop()
            ProgressBar20.Value = 0
            CreatePic13.AxWindowsMediaPlayer1.URL = ""

        Catch
        End Try
    End Sub
    Public Sub SoundMediaStop6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaStop6.Click
        Try
            Timer115.Stop()
            Timer123.Stop()
            ProgressBar21.Value = 0
            CreatePic14.AxWindowsMediaPlayer1.URL = ""

        Catch
        End Try
    End Sub
    Public Sub SoundMediaStop7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaStop7.Click
        Try
            Timer116.Stop()
            Timer124.Stop()
            ProgressBar22.Value = 0
            CreatePic15.AxWindowsMediaPlayer1.URL = ""

        Catch
        End Try
    End Sub
    Public Sub SoundMediaStop8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaStop8.Click
        Try
            Timer117.Stop()
            Timer125.Stop()
            ProgressBar23.Value = 0
            CreatePic16.cmplayer1.URL = ""

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Play for player 2, which does nothing unless a list item is selected. For each player N from
    ''' 2 to 8 the handlers use Timer(109+N), Timer(117+N) and ProgressBar(15+N). For example,
    ''' player 5 uses Timer114, Timer122 and ProgressBar20.
    ''' </summary>
    Public Sub SoundMediaPlay2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaPlay2.Click
        Try
            If CreateListBox2.SelectedIndex < 0 Then
                Exit Sub
            End If
            ' If the mute box was checked, clearing it raises MutePlayer2_CheckedChanged, which
            ' unmutes this player before the new item loads.
            MutePlayer2.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rndm As New Random(Guid.NewGuid().GetHashCode()) 'New instance of the random class
                ' Next excludes its upper bound, so SelQty2 at "5" gives an index from 0 to 4, and
                ' "0" always gives 0. The text is converted to Integer implicitly, and text that
                ' does not convert throws into the Catch. Each click builds a new Random seeded from
                ' a Guid.
                i = rndm.Next(0, SelQty2.Text) ' Generates random number within the range of 'X'
                ' An index at or past the list's item count throws, which moves control to the
                ' Catch.
                CreateListBox2.SelectedIndex = i 'Selectes random file to play based on value generated above
                ' Reapplies the trackbar level so the new item plays at the level last set for
                ' this player.
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value 'Sets the volume to the saved volume 
                ' The selected entry itself becomes the media URL, so each list entry must be a
                ' path or URL the player can open.
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                ' Timer111 and Timer119 are the pair for player 2. SoundMediaStop2_Click stops the
                ' same pair.
                Timer111.Start()
                Timer119.Start()
            Else
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value 'Sets the volume to the saved volume 
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                Timer111.Start()
                Timer119.Start()
            End If
        Catch ex As Exception
            ' Runs when anything in the Try throws, such as a random or next index past the list's
            ' end, or SelQty2 text that does not convert. SelQty2.Text is converted to a number
            ' here too, as 0 when it is not a number. If it is above zero and a next item exists,
            ' the item after the current selection is tried.
            If Val(SelQty2.Text) > 0 AndAlso CreateListBox2.SelectedIndex + 1 < CreateListBox2.Items.Count Then
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value 'Sets the volume to the saved volume 
                ' Steps one item forward from the current selection, which is the random pick when
                ' that pick was set before the failure.
                CreateListBox2.SelectedIndex = CreateListBox2.SelectedIndex + 1
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                Timer111.Start()
                Timer119.Start()
            Else
                ' With SelQty2 at zero or below, or no next item, nothing is retried and both
                ' timers stop. Playback already started is left as it is.
                Timer111.Stop()
                Timer119.Stop()
            End If
        End Try
    End Sub
    Public Sub SoundMediaPlay3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaPlay3.Click
        Try
            If CreateListBox3.SelectedIndex < 0 Then
                Exit Sub
            End If
            MutePlayer3.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rndm As New Random(Guid.NewGuid().GetHashCode()) 'New instance of the random class
                i = rndm.Next(0, SelQty3.Text) ' Generates random number within the range of 'X'
                CreateListBox3.SelectedIndex = i 'Selectes random file to play based on value generated above
                CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value 'Sets the volume to the saved volume 
                CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                Timer112.Start()
                Timer120.Start()
            Else
                CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value 'Sets the volume to the saved volume 
                CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                Timer112.Start()
                Timer120.Start()
            End If
        Catch ex As Exception
            ' Same fallback as player 2: with SelQty3 above zero and a next item, the next item is
            ' tried. Otherwise both timers stop.
            If Val(SelQty3.Text) > 0 AndAlso CreateListBox3.SelectedIndex + 1 < CreateListBox3.Items.Count Then
                CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value 'Sets the volume to the saved volume 
                CreateListBox3.SelectedIndex = CreateListBox3.SelectedIndex + 1
                CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                Timer112.Start()
                Timer120.Start()
            Else
                Timer112.Stop()
                Timer120.Stop()
            End If
        End Try
    End Sub
    Public Sub SoundMediaPlay4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaPlay4.Click
        Try
            If CreateListBox4.SelectedIndex < 0 Then
                Exit Sub
            End If
            MutePlayer4.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rndm As New Random(Guid.NewGuid().GetHashCode()) 'New instance of the random class
                i = rndm.Next(0, SelQty4.Text) ' Generates random number within the range of 'X'
                CreateListBox4.SelectedIndex = i 'Selectes random file to play based on value generated above
                CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value 'Sets the volume to the saved volume 
                CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                Timer113.Start()
                Timer121.Start()
            Else
                CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value 'Sets the volume to the saved volume 
                CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                Timer113.Start()
                Timer121.Start()
            End If
        Catch ex As Exception
            ' Same fallback as player 2, using SelQty4, Timer113 and Timer121.
            If Val(SelQty4.Text) > 0 AndAlso CreateListBox4.SelectedIndex + 1 < CreateListBox4.Items.Count Then
                CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value 'Sets the volume to the saved volume 
                CreateListBox4.SelectedIndex = CreateListBox4.SelectedIndex + 1
                CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                Timer113.Start()
                Timer121.Start()
            Else
                Timer113.Stop()
                Timer121.Stop()
            End If
        End Try
    End Sub
    Public Sub SoundMediaPlay5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaPlay5.Click
        Try
            If CreateListBox5.SelectedIndex < 0 Then
                Exit Sub
            End If
            MutePlayer5.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rndm As New Random(Guid.NewGuid().GetHashCode()) 'New instance of the random class
                i = rndm.Next(0, SelQty5.Text) ' Generates random number within the range of 'X'
                CreateListBox5.SelectedIndex = i 'Selectes random file to play based on value generated above
                CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value 'Sets the volume to the saved volume 
                CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                Timer114.Start()
                Timer122.Start()
            Else
                CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value 'Sets the volume to the saved volume 
                CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                Timer114.Start()
                Timer122.Start()
            End If
        Catch ex As Exception
            ' Same fallback as player 2, using SelQty5, Timer114 and Timer122.
            If Val(SelQty5.Text) > 0 AndAlso CreateListBox5.SelectedIndex + 1 < CreateListBox5.Items.Count Then
                CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value 'Sets the volume to the saved volume 
                CreateListBox5.SelectedIndex = CreateListBox5.SelectedIndex + 1
                CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                Timer114.Start()
                Timer122.Start()
            Else
                Timer114.Stop()
                Timer122.Stop()
            End If
        End Try
    End Sub
    Public Sub SoundMediaPlay6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaPlay6.Click
        Try
            If CreateListBox6.SelectedIndex < 0 Then
                Exit Sub
            End If
            MutePlayer6.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rndm As New Random(Guid.NewGuid().GetHashCode()) 'New instance of the random class
                i = rndm.Next(0, SelQty6.Text) ' Generates random number within the range of 'X'
                CreateListBox6.SelectedIndex = i 'Selectes random file to play based on value generated above
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value 'Sets the volume to the saved volume 
                CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                Timer115.Start()
                Timer123.Start()
            Else
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value 'Sets the volume to the saved volume 
                CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                Timer115.Start()
                Timer123.Start()
            End If
        Catch ex As Exception
            ' Same fallback as player 2, using SelQty6, Timer115 and Timer123.
            If Val(SelQty6.Text) > 0 AndAlso CreateListBox6.SelectedIndex + 1 < CreateListBox6.Items.Count Then
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value 'Sets the volume to the saved volume 
                CreateListBox6.SelectedIndex = CreateListBox6.SelectedIndex + 1
                CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                Timer115.Start()
                Timer123.Start()
            Else
                Timer115.Stop()
                Timer123.Stop()
            End If
        End Try
    End Sub
    Public Sub SoundMediaPlay7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaPlay7.Click
        Try
            If CreateListBox7.SelectedIndex < 0 Then
                Exit Sub
            End If
            MutePlayer7.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rndm As New Random(Guid.NewGuid().GetHashCode()) 'New instance of the random class
                i = rndm.Next(0, SelQty7.Text) ' Generates random number within the range of 'X'
                CreateListBox7.SelectedIndex = i 'Selectes random file to play based on value generated above
                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value 'Sets the volume to the saved volume 
                CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                Timer116.Start()
                Timer124.Start()
            Else
                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value 'Sets the volume to the saved volume 
                CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                Timer116.Start()
                Timer124.Start()
            End If
        Catch ex As Exception
            ' Same fallback as player 2, using SelQty7, Timer116 and Timer124.
            If Val(SelQty7.Text) > 0 AndAlso CreateListBox7.SelectedIndex + 1 < CreateListBox7.Items.Count Then
                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value 'Sets the volume to the saved volume 
                CreateListBox7.SelectedIndex = CreateListBox7.SelectedIndex + 1
                CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                Timer116.Start()
                Timer124.Start()
            Else
                Timer116.Stop()
                Timer124.Stop()
            End If
        End Try
    End Sub
    Public Sub SoundMediaPlay8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaPlay8.Click
        Try
            If CreateListBox8.SelectedIndex < 0 Then
                Exit Sub
            End If
            MutePlayer8.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rndm As New Random(Guid.NewGuid().GetHashCode()) 'New instance of the random class
                i = rndm.Next(0, SelQty8.Text) ' Generates random number within the range of 'X'
                CreateListBox8.SelectedIndex = i 'Selectes random file to play based on value generated above
                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value 'Sets the volume to the saved volume 
                CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                Timer117.Start()
                Timer125.Start()
            Else
                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value 'Sets the volume to the saved volume 
                CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                Timer117.Start()
                Timer125.Start()
            End If
        Catch ex As Exception
            ' Same fallback as player 2, using SelQty8, Timer117 and Timer125 on
            ' CreatePic16.cmplayer1.
            If Val(SelQty8.Text) > 0 AndAlso CreateListBox8.SelectedIndex + 1 < CreateListBox8.Items.Count Then
                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value 'Sets the volume to the saved volume 
                CreateListBox8.SelectedIndex = CreateListBox8.SelectedIndex + 1
                CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                Timer117.Start()
                Timer125.Start()
            Else
                Timer117.Stop()
                Timer125.Stop()
            End If
        End Try

    End Sub
    'CONTROL BUTTONS FOR EACH PLAYER-------------------------------------------
    'CHANGE VOLUMES-------------------------------------------------------------------------------------
    Public Sub SoundMediaTrackBar2_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaTrackBar2.Scroll
        Try
            ' Changes the volume live while dragging. Play reapplies this same value, so the level
            ' carries over to every new item.
            PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value
        Catch
        End Try
    End Sub
    Public Sub SoundMediaTrackBar3_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaTrackBar3.Scroll
        Try
            CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
        Catch
        End Try
    End Sub
    Public Sub SoundMediaTrackBar4_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaTrackBar4.Scroll
        Try
            CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
        Catch
        End Try
    End Sub
    Public Sub SoundMediaTrackBar5_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles SoundMediaTrackBar5.Scroll
        Try
            CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
        Catch
        End Try
    End Sub
    'CHANGE VOLUMES-------------------------------------------------------------------------------
End Class

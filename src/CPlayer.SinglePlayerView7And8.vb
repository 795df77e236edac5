' Switches the form into a single-player view for player 7 or 8, animates two panels one pixel per
' timer tick, toggles a song search panel, and searches chord lists 2 and 3 for typed text. Each
' view handler moves every player, list and picture box to shared coordinates and then uses
' visibility and zero-size groups so that only the chosen set shows. The search toggle handlers
' start Timer81 and Timer89, and each timer turns itself off when its panel reaches the target
' height. Option Compare Text makes string comparisons such as InStr case-insensitive. Every
' handler ends in an empty Catch, so if a step fails, the changes already made stay and no message
' is shown.
Option Compare Text

Imports System.Drawing.Imaging
Imports AxShockwaveFlashObjects
Imports System.Resources
Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form into single-player view for player 7 and changes the layout only when
    ''' ViewReprod7 is checked.
    ''' </summary>
    Public Sub playbview7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview7.Click
        'Função de Abrir Reprodução Geral
        Try

            ' If player 7 is not checked, the layout stays as it is and only the bilingual warning
            ' below runs.
            If ViewReprod7.CheckState = CheckState.Checked Then

                'Trocar config Player
                ChordsDJList7.Dock = DockStyle.Bottom

                'Frente Esconder
                If EducChk.CheckState = CheckState.Checked Then
                    ' All eight picture boxes are stacked on the same bounds, (0,25) and 874x340,
                    ' so the Visible flags alone decide which one shows, here box 7.
                    HideFrontPictures()
                    DjPicbox1.Location = New System.Drawing.Point(0, 25)
                    DjPicbox2.Location = New System.Drawing.Point(0, 25)
                    DjPicbox3.Location = New System.Drawing.Point(0, 25)
                    DjPicbox4.Location = New System.Drawing.Point(0, 25)
                    DjPicbox5.Location = New System.Drawing.Point(0, 25)
                    DjPicbox6.Location = New System.Drawing.Point(0, 25)
                    DjPicbox7.Location = New System.Drawing.Point(0, 25)
                    DjPicbox8.Location = New System.Drawing.Point(0, 25)
                    DjPicbox1.Size = New System.Drawing.Size(874, 340)
                    DjPicbox2.Size = New System.Drawing.Size(874, 340)
                    DjPicbox3.Size = New System.Drawing.Size(874, 340)
                    DjPicbox4.Size = New System.Drawing.Size(874, 340)
                    DjPicbox5.Size = New System.Drawing.Size(874, 340)
                    DjPicbox6.Size = New System.Drawing.Size(874, 340)
                    DjPicbox7.Size = New System.Drawing.Size(874, 340)
                    DjPicbox8.Size = New System.Drawing.Size(874, 340)
                    DjPicbox7.Visible = True
                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox8.Visible = False
                End If


                'Re nhecimento de reproduções geral
                My.Settings.ConfPlayView2 = Nothing
                ' Clearing ConfPlayView2 and saving at once makes the change persist even if a
                ' later step throws into the empty Catch.
                My.Settings.Save()
                ' The checks run in order and the first checked box wins. For example, if both
                ' EightPicview and RandomPicView are checked, player 7 gets 434x365. If none is
                ' checked, it falls back to 807x306.
                If OnePicView.CheckState = CheckState.Checked Then
                    cmplayer7.Size = New System.Drawing.Size(872, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer7.Size = New System.Drawing.Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer7.Size = New System.Drawing.Size(217, 191)
                Else
                    cmplayer7.Size = New System.Drawing.Size(807, 306)
                End If
                ' Every player is placed at the same point, with x taken from the
                ' MOUSEEVENTF_MIDDLEDOWN constant, so they overlap and visibility chooses the one
                ' shown.
                Me.cmplayer1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                Me.cmplayer1.Visible = False
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = True
                cmplayer8.Visible = False

                Me.ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = True
                ChordsDJList8.Visible = False
                ' All lists go below the players at y=375 with size 807x236. List 7 was docked to
                ' the bottom above, so the dock layout sets its position and width.
                Me.ChordsDJList1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                Me.ChordsDJList1.Size = New System.Drawing.Size(807, 236)
                ChordsDJList2.Size = New System.Drawing.Size(807, 236)
                ChordsDJList3.Size = New System.Drawing.Size(807, 236)
                ChordsDJList4.Size = New System.Drawing.Size(807, 236)
                ChordsDJList5.Size = New System.Drawing.Size(807, 236)
                ChordsDJList6.Size = New System.Drawing.Size(807, 236)
                ChordsDJList7.Size = New System.Drawing.Size(807, 236)
                ChordsDJList8.Size = New System.Drawing.Size(807, 236)
                ' Group 7 gets a fixed 217x195 box at (326,155), and the other groups shrink to
                ' 0x0 so they take no space.
                If ViewReprod7.CheckState = CheckState.Checked Then
                    PlayerGroup7.Size = New System.Drawing.Size(217, 195)
                    PlayerGroup7.Location = New System.Drawing.Point(326, 155)
                Else
                    PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                End If
                PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                PlayerGroup7.Size = New System.Drawing.Size(217, 195)
                PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                Me.ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList8.Visible = False

            Else
                ' Line break between the English and Spanish texts, shown when player 7 is not
                ' active.
                MsgBox("Activate Player 7." & Chr(13) & "Activar el Reproductor 7.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as the player 7 handler but for player 8: the dock, picture box, player size,
    ''' visibility and group all apply to index 8.
    ''' </summary>
    Public Sub playbview8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview8.Click
        'Função de Abrir Reprodução Geral
        Try

            ' If ViewReprod8 is unchecked, only the warning at the end runs.
            If ViewReprod8.CheckState = CheckState.Checked Then

                'Trocar config Player
                ChordsDJList8.Dock = DockStyle.Bottom

                'Frente Esconder
                If EducChk.CheckState = CheckState.Checked Then
                    ' Stacks all picture boxes at (0,25) with size 874x340 and shows only box 8.
                    HideFrontPictures()
                    DjPicbox1.Location = New System.Drawing.Point(0, 25)
                    DjPicbox2.Location = New System.Drawing.Point(0, 25)
                    DjPicbox3.Location = New System.Drawing.Point(0, 25)
                    DjPicbox4.Location = New System.Drawing.Point(0, 25)
                    DjPicbox5.Location = New System.Drawing.Point(0, 25)
                    DjPicbox6.Location = New System.Drawing.Point(0, 25)
                    DjPicbox7.Location = New System.Drawing.Point(0, 25)
                    DjPicbox8.Location = New System.Drawing.Point(0, 25)
                    DjPicbox1.Size = New System.Drawing.Size(874, 340)
                    DjPicbox2.Size = New System.Drawing.Size(874, 340)
                    DjPicbox3.Size = New System.Drawing.Size(874, 340)
                    DjPicbox4.Size = New System.Drawing.Size(874, 340)
                    DjPicbox5.Size = New System.Drawing.Size(874, 340)
                    DjPicbox6.Size = New System.Drawing.Size(874, 340)
                    DjPicbox7.Size = New System.Drawing.Size(874, 340)
                    DjPicbox8.Size = New System.Drawing.Size(874, 340)
                    DjPicbox8.Visible = True
                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                End If

                'Re nhecimento de reproduções geral
                My.Settings.ConfPlayView2 = Nothing
                ' Persists the cleared ConfPlayView2 at once, before the layout steps that follow.
                My.Settings.Save()
                ' The first checked view mode sets player 8's size. For example, with OnePicView
                ' checked it is 872x605 whatever the other boxes say.
                If OnePicView.CheckState = CheckState.Checked Then
                    cmplayer8.Size = New System.Drawing.Size(872, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer8.Size = New System.Drawing.Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer8.Size = New System.Drawing.Size(217, 191)
                Else
                    cmplayer8.Size = New System.Drawing.Size(807, 306)
                End If
                ' Shared location for all players, with only player 8 made visible after this.
                Me.cmplayer1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                Me.cmplayer1.Visible = False
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = True

                Me.ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = True
                Me.ChordsDJList1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                Me.ChordsDJList1.Size = New System.Drawing.Size(807, 236)
                ChordsDJList2.Size = New System.Drawing.Size(807, 236)
                ChordsDJList3.Size = New System.Drawing.Size(807, 236)
                ChordsDJList4.Size = New System.Drawing.Size(807, 236)
                ChordsDJList5.Size = New System.Drawing.Size(807, 236)
                ChordsDJList6.Size = New System.Drawing.Size(807, 236)
                ChordsDJList7.Size = New System.Drawing.Size(807, 236)
                ChordsDJList8.Size = New System.Drawing.Size(807, 236)
                ' Gives group 8 its 217x195 box at (326,155) and collapses groups 1 to 7 to 0x0.
                If ViewReprod8.CheckState = CheckState.Checked Then
                    PlayerGroup8.Size = New System.Drawing.Size(217, 195)
                    PlayerGroup8.Location = New System.Drawing.Point(326, 155)
                Else
                    PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                End If
                PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                PlayerGroup8.Size = New System.Drawing.Size(217, 195)
                Me.ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False

            Else
                ' Warning shown when player 8 is not active, in English and Spanish.
                MsgBox("Activate Player 8." & Chr(13) & "Activar el Reproductor 8.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grows playergrpcontrls by one pixel per tick, so the speed depends on Timer81's interval.
    ''' </summary>
    Public Sub Timer81_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer81.Tick
        'Subir Painel
        Try

            playergrpcontrls.Height = playergrpcontrls.Height + 1
            ' The stop test is an exact match on 170. For example, starting from 150, the timer
            ' runs 20 ticks and then disables itself.
            If playergrpcontrls.Height = 170 Then

                Timer81.Enabled = False

            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Hides the upper search toggle, starts Timer89 to shrink PlayerGroup1, and brings back the
    ''' songsearch toggle. This undoes what songsearch_Click shows.
    ''' </summary>
    Public Sub PictureBox2_Click_8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles songsearcherup.Click
        'Marca do Searcher
        Try

            songsearcherup.Visible = False
            ' Timer89 shrinks PlayerGroup1 one pixel per tick until it is 38 or less.
            Timer89.Enabled = True
            songsearch.Visible = True

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Opens the search panel by swapping Groupdown for GroupUp, starting Timer50 and Timer81, and
    ''' replacing this toggle with songsearcherup.
    ''' </summary>
    Public Sub songsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles songsearch.Click
        'Chamder Searcher
        Try

            Groupdown.Visible = False
            Timer50.Enabled = True
            GroupUp.Visible = True
            songsearch.Visible = False
            ' Timer81 grows playergrpcontrls up to a height of 170.
            Timer81.Enabled = True
            songsearcherup.Visible = True

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Collapses PlayerGroup1 step by step. When it reaches the lower limit, it enables and shows
    ''' RemoveAllSelec.
    ''' </summary>
    Public Sub Timer89_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer89.Tick

        Try

            PlayerGroup1.Height = PlayerGroup1.Height - 1
            ' The test is <= rather than =, so the timer still stops if the height is already
            ' below 38. For example, starting at 195, it takes 157 ticks to reach 38.
            If PlayerGroup1.Height <= 38 Then
                RemoveAllSelec.Enabled = True
                RemoveAllSelec.Visible = True
                Timer89.Enabled = False
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Calls player4 and then makes cmplayer4 visible. If player4 throws, the player stays hidden.
    ''' </summary>
    Public Sub playselec4_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec4.DoubleClick
        'Parar e Iniciar Player Normal 
        Try
            player4()
            cmplayer4.Visible = True

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Calls player5 and then makes cmplayer5 visible. The visibility step is skipped if player5
    ''' throws.
    ''' </summary>
    Public Sub playselec5_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec5.DoubleClick
        'Parar e Iniciar Player Normal 
        Try

            player5()
            cmplayer5.Visible = True


        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Selects the list 2 item that contains the text in search2, shows its 1-based position in
    ''' srchnum2, and can start player 2 at once.
    ''' </summary>
    Public Sub Go2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go2.Click

        'Procura Música
        Try

            ' The loop checks every item and never exits early. An empty list skips the loop,
            ' leaving the selection and srchnum2 as they were.
            For i As Integer = 0 To (ChordsDJList2.Items.Count - 1)
                Dim languageComboBox1 As String = CStr(ChordsDJList2.Items(i))
                ' InStr returns a 1-based position, or 0 when there is no match, and any nonzero
                ' value counts as True. Empty search text makes InStr return 1, so every item
                ' matches.
                If InStr(languageComboBox1.ToLower, search2.Text.ToLower) Then

                    ' The matched index i is selected, so with duplicate titles the copy that
                    ' matched is the one selected.
                    Me.ChordsDJList2.SelectedIndex = i

                End If
                ' This runs on each pass, so it ends with the last selection. With no selection,
                ' it shows -1+1 = 0. Index 4 shows as 5.
                srchnum2.Text = ChordsDJList2.SelectedIndex + 1
            Next i

            ' Autoplay runs after the search even if nothing matched, in which case player2 acts
            ' on whatever the list's current state is.
            If srchautoplay2.Checked Then
                Try
                    player2()
                    cmplayer2.Visible = True
                Catch
                End Try
            End If

            ' Unchecking here makes autoplay apply to this one search only. Each later search
            ' needs the box checked again.
            srchautoplay2.CheckState = CheckState.Unchecked

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Does the same as Go2_Click but for list 3, search3, srchnum3, SrchAutoPlay3 and player 3.
    ''' </summary>
    Public Sub Go3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go3.Click

        'Procura Música
        Try

            For i As Integer = 0 To (ChordsDJList3.Items.Count - 1)
                Dim languageComboBox1 As String = CStr(ChordsDJList3.Items(i))
                ' Because every match overwrites the selection, the last match wins. For example,
                ' with items "A", "Ab" and "b" and the search "b", indexes 1 and 2 match, index 2
                ' is selected, and srchnum3 shows 3.
                If InStr(languageComboBox1.ToLower, search3.Text.ToLower) Then

                    Me.ChordsDJList3.SelectedIndex = i

                End If
                srchnum3.Text = ChordsDJList3.SelectedIndex + 1
            Next i
            ' Starts player 3 if autoplay is checked. Its own empty Catch keeps a player failure
            ' from skipping the uncheck below.
            If SrchAutoPlay3.Checked Then
                Try
                    player3()
                    cmplayer3.Visible = True
                Catch
                End Try
            End If

            ' Resets SrchAutoPlay3 so each search needs autoplay checked again.
            SrchAutoPlay3.CheckState = CheckState.Unchecked

        Catch
        End Try


    End Sub

End Class

' Turns a double-click on any of the favorite controls numbered 18 through 26 into list entries:
' each handler reads its own saved setting, soundsel18 through soundsel26, and appends that value
' to whichever lists the user has chosen. The master box SelectionsCollageChk gates everything.
' Inside it, SelectPlayer1 to SelectPlayer8 on PlayerControl pick among ChordsDJList1 to
' ChordsDJList8, SelectMainPlayer picks MainListBox1, and MonitorMainPlayer picks the list on the
' Screener form while that form is visible. After adding, HideSelecAfter decides whether the
' clicked control hides itself; the handlers share only these form-level controls and settings, so
' the order in which they are used does not matter.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' Appends soundsel18 to up to ten lists, one per checked target, in a fixed order: players 1
    ''' to 8, then the main list, then the Screener list. Each list gets at most one copy per
    ''' double-click, but nothing looks for an existing entry, so two double-clicks add the value
    ''' twice unless the control was hidden after the first.
    ''' </summary>
    Private Sub favoriteS18_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS18.MouseDoubleClick
        ' Any exception raised inside ends the handler silently. Additions made before the failing
        ' step stay in their lists, and every later step, including the hide at the end, is
        ' skipped.
        Try
            ' With the master box unchecked the whole handler does nothing, not even the hide
            ' step, so the control stays visible. Only CheckState.Checked counts, so an
            ' Indeterminate state is treated like unchecked here and in every test below.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                ' Worked case: SelectPlayer2, SelectPlayer5 and SelectMainPlayer are checked, and
                ' MonitorMainPlayer is checked while Screener is hidden. Then soundsel18 lands in
                ' ChordsDJList2, ChordsDJList5 and MainListBox1, three additions in all.
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' The setting is read at the moment of the click, so a changed soundsel18 is
                    ' picked up on the next double-click without any reload.
                    ChordsDJList1.Items.Add(My.Settings.soundsel18)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel18)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel18)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel18)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel18)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel18)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel18)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel18)
                End If


                ' The main-player target is tested independently of the eight player boxes, so one
                ' double-click can send the value to the main list and to several player lists.
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel18)

                End If

                ' The Screener list needs two conditions: MonitorMainPlayer checked and the
                ' Screener form visible at click time. If the form is hidden, the entry is skipped
                ' rather than deferred, so showing the form later does not add it.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel18)

                    End If
                End If
                ' Hiding comes after all additions, so the control disappears only once its value
                ' has been queued. A hidden control receives no more double-clicks until something
                ' sets Visible back to True.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS18.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same flow as the soundsel18 handler, except that the value comes from soundsel19 and the
    ''' control that may hide is favoriteS19.
    ''' </summary>
    Private Sub favoriteS19_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS19.MouseDoubleClick
        Try
            ' Example: with this box checked but no target box checked, nothing is added, yet
            ' HideSelecAfter can still hide favoriteS19. The hide test sits inside the master
            ' check, not inside any target check.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel19)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel19)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel19)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel19)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel19)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel19)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel19)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel19)
                End If


                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel19)

                End If

                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    ' Screener.Visible is read before Screener.MainListBox1 is touched, so the
                    ' list on that form only changes while the form is shown.
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel19)

                    End If
                End If
                ' This hide test only runs when the master box is checked. Unchecking
                ' SelectionsCollageChk therefore also keeps favoriteS19 from hiding, whatever
                ' HideSelecAfter says.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS19.Visible = False
                End If

            End If

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Handles favoriteS20 with soundsel20. The target tests follow one another with no Else, so
    ''' every checked target receives the value, not just the first one found.
    ''' </summary>
    Private Sub favoriteS20_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS20.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel20)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel20)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel20)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel20)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel20)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel20)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel20)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel20)
                End If


                ' Example: with all eight player boxes and SelectMainPlayer checked, and
                ' MonitorMainPlayer checked while Screener is visible, soundsel20 is added ten
                ' times, once to each list.
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel20)

                End If

                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel20)

                    End If
                End If

                ' Because hiding is the final statement, favoriteS20 vanishes only on a run that
                ' reached the end without an exception.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS20.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    
    ''' <summary>
    ''' Handles favoriteS21 with soundsel21, using the same target order and hide rule as the
    ''' handlers above.
    ''' </summary>
    Private Sub favoriteS21_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS21.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel21)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel21)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel21)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel21)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel21)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel21)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel21)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel21)
                End If


                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel21)

                End If

                ' If MonitorMainPlayer is checked but Screener is not visible, the outer test
                ' passes and the inner one fails, so only the lists above receive soundsel21.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel21)

                    End If
                End If

                ' With HideSelecAfter unchecked, favoriteS21 stays visible, and each further
                ' double-click appends soundsel21 again to the same checked lists.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS21.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    
    ''' <summary>
    ''' Handles favoriteS22 with soundsel22. Like the other handlers, it ignores sender and e and
    ''' names its own control and setting directly, so a copy made for another favorite must change
    ''' both the setting in every Add and the control in the hide step.
    ''' </summary>
    Private Sub favoriteS22_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS22.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel22)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel22)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel22)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel22)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel22)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel22)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel22)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel22)
                End If


                ' Example: with only SelectMainPlayer checked, there is one addition, to this
                ' form's MainListBox1. The Screener form has its own MainListBox1, which is
                ' reached only through the monitor branch below.
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel22)

                End If

                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel22)

                    End If
                End If

                ' HideSelecAfter is shared by every handler in this range, so one checkbox governs
                ' whether each favorite from 18 to 26 hides after use.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS22.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    
    ''' <summary>
    ''' Handles favoriteS23 with soundsel23; the eight player tests below map each SelectPlayer box
    ''' to the ChordsDJList of the same number.
    ''' </summary>
    Private Sub favoriteS23_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS23.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel23)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel23)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel23)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel23)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel23)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel23)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel23)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel23)
                End If


                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel23)

                End If

                ' The monitor branch writes to the list on the Screener form, not to this form's
                ' MainListBox1. When SelectMainPlayer and MonitorMainPlayer are both checked, the
                ' same value appears in both lists.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel23)

                    End If
                End If
                ' The hide step changes only favoriteS23's Visible property, and no list, so
                ' entries added above remain even after the control is gone.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS23.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    
    ''' <summary>
    ''' Handles favoriteS24 with soundsel24, following the same gate, targets and hide step.
    ''' </summary>
    Private Sub favoriteS24_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS24.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                ' Example: with only SelectPlayer1 and SelectPlayer4 checked, soundsel24 goes to
                ' ChordsDJList1 and ChordsDJList4, and favoriteS24 hides only if HideSelecAfter is
                ' also checked.
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel24)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel24)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel24)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel24)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel24)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel24)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel24)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel24)
                End If


                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel24)

                End If

                ' Both monitor conditions are evaluated fresh on each click, so opening or closing
                ' Screener between clicks changes whether soundsel24 reaches its list.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel24)

                    End If
                End If
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS24.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

  
    ''' <summary>
    ''' Handles favoriteS25 with soundsel25, again appending, never replacing or clearing, the
    ''' existing list contents.
    ''' </summary>
    Private Sub favoriteS25_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS25.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel25)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel25)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel25)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel25)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel25)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel25)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel25)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel25)
                End If


                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel25)

                End If

                ' Example: if MonitorMainPlayer is the only target checked and Screener is
                ' visible, soundsel25 goes to Screener's list alone and no list on this form
                ' changes.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel25)

                    End If
                End If
                ' HideSelecAfter is read at click time, so toggling it changes what happens on the
                ' next double-click of favoriteS25 without affecting controls already hidden.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS25.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    
    ''' <summary>
    ''' Last of the nine handlers in this range, reading soundsel26. It keeps the same order of
    ''' targets, so a new target added here should be placed consistently with the other handlers.
    ''' </summary>
    Private Sub favoriteS26_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles favoriteS26.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel26)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel26)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel26)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel26)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel26)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel26)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel26)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel26)
                End If


                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then

                    MainListBox1.Items.Add(My.Settings.soundsel26)

                End If

                ' The nesting means Screener.Visible is only checked when MonitorMainPlayer is
                ' checked, so the Screener form is not consulted at all otherwise.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then

                        Screener.MainListBox1.Items.Add(My.Settings.soundsel26)

                    End If
                End If
                ' Once hidden, favoriteS26 stops adding soundsel26 even if the target boxes change
                ' later, until its Visible property is set to True again.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS26.Visible = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

     
    Private Sub PicturePopOuts_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ExtendPicsToPopOuts.CheckedChanged

    End Sub
End Class

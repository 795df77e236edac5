' Turns a double-click on one of the favorite controls numbered 4 through 12 into entries in the
' lists the user has picked. Each handler reads the value saved in its matching soundsel setting.
' While SelectionsCollageChk is checked, it appends that value to every list whose selector
' checkbox on the PlayerControl form is checked: ChordsDJList1 to ChordsDJList8, MainListBox1, and
' Screener's MainListBox1. The handlers share no fields; all their state lives in those
' checkboxes, the settings and the lists themselves. After the adds, HideSelecAfter decides
' whether the clicked control is hidden.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "M3UEditing"

    ''' <summary>
    ''' Double-click on favoriteS4 sends setting soundsel4 out. The sender and mouse arguments are
    ''' not read, so a double-click with any mouse button does the same work. Nothing is returned;
    ''' the only results are the items appended to the target lists and, optionally, the control's
    ''' visibility.
    ''' </summary>
    Private Sub favoriteS4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS4.MouseDoubleClick
        ' The whole body runs under one Try whose Catch discards the exception. If an Add throws
        ' partway through, lists already reached keep their new item, the remaining lists are
        ' skipped and favoriteS4 stays visible.
        Try
            ' SelectionsCollageChk is the master switch: when it is not checked the double-click
            ' does nothing at all, including the hide step below.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                ' The selector checkboxes live on the PlayerControl form and are read through its
                ' My.Forms default instance. Their state at the moment of the double-click decides
                ' the targets, and checking a box later does not back-fill earlier clicks.
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel4)
                End If
                ' These are separate If blocks, not ElseIf, so every checked selector receives its
                ' own copy; with three players checked, one double-click adds three items.
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel4)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel4)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel4)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel4)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel4)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel4)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel4)
                End If
                ' SelectMainPlayer targets MainListBox1 on this form, which is a different control
                ' from the Screener list handled next.
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel4)
                End If
                ' The monitor target needs two conditions: MonitorMainPlayer checked and Screener
                ' visible right now. If Screener is hidden, the entry is not sent there even
                ' though the checkbox asks for it.
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel4)
                    End If
                End If
                ' Hiding is attempted only after every add has run, and only inside the
                ' SelectionsCollageChk branch.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS4.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same routine as for favoriteS4, wired to favoriteS5 and the soundsel5 setting. The control
    ''' number and the setting number must match, because each handler names its setting directly
    ''' instead of deriving it from sender.
    ''' </summary>
    Private Sub favoriteS5_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS5.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' Items.Add appends without looking for an existing entry, so double-clicking
                    ' favoriteS5 twice while HideSelecAfter is unchecked leaves soundsel5 in
                    ' ChordsDJList1 twice.
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel5)
                End If
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel5)
                    End If
                End If
                ' A hidden control receives no further mouse events, so once favoriteS5 is hidden
                ' its setting can be sent again only after something sets Visible back to True.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS5.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for favoriteS6 with setting soundsel6. Targets are visited in a fixed order:
    ''' ChordsDJList1 through ChordsDJList8, then MainListBox1, then Screener's list. That order
    ''' matters only when an Add throws, because every list after the failing one is skipped.
    ''' </summary>
    Private Sub favoriteS6_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS6.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                ' Only CheckState.Checked counts; a selector left in the Indeterminate state is
                ' treated the same as unchecked.
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel6)
                End If
                ' MainListBox1 on this form has no visibility condition; only the Screener copy
                ' depends on Screener being shown.
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel6)
                End If
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel6)
                    End If
                End If
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    ' This hides the clicked control only; soundsel6 keeps its stored value and
                    ' the items already added stay in their lists.
                    favoriteS6.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for favoriteS7 with setting soundsel7. Example: SelectPlayer2 and SelectMainPlayer
    ''' are checked, and MonitorMainPlayer is checked but Screener is hidden. One double-click then
    ''' adds soundsel7 once to ChordsDJList2 and once to MainListBox1, and leaves the other eight
    ''' lists untouched.
    ''' </summary>
    Private Sub favoriteS7_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS7.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' The value is read from My.Settings on every click, so if soundsel7 is
                    ' changed elsewhere, later double-clicks send the new value.
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel7)
                End If
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel7)
                    End If
                End If
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    ' With HideSelecAfter checked, repeated sends of soundsel7 cannot happen from
                    ' this control, since it is gone after the first successful double-click.
                    favoriteS7.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for favoriteS8 with setting soundsel8. Apart from those two names it matches the
    ''' other handlers line for line, so a change to the routing rules has to be made in all nine.
    ''' </summary>
    Private Sub favoriteS8_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS8.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel8)
                End If
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel8)
                End If
                ' The Screener visibility test is made once, here; if Screener becomes visible
                ' after this click, soundsel8 is not added to it afterwards.
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel8)
                    End If
                End If
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS8.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for favoriteS9 with setting soundsel9. The gate, the selectors and HideSelecAfter
    ''' are read again on every double-click, so toggling a checkbox between clicks changes where
    ''' the next soundsel9 goes.
    ''' </summary>
    Private Sub favoriteS9_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS9.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    ' MainListBox1 here is this form's list; the list with the same name on
                    ' Screener is a separate control, reached only through Screener.
                    MainListBox1.Items.Add(My.Settings.soundsel9)
                End If
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel9)
                    End If
                End If
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS9.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for favoriteS10 with setting soundsel10. Each list gains 1 item per double-click if
    ''' its selector is checked and 0 otherwise, so the total added across the ten lists ranges from
    ''' 0 to 10.
    ''' </summary>
    Private Sub favoriteS10_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS10.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel10)
                End If
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel10)
                    End If
                End If
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS10.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for favoriteS11 with setting soundsel11; the same gate, ten targets and optional
    ''' hide apply.
    ''' </summary>
    Private Sub favoriteS11_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS11.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel11)
                End If
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel11)
                End If
                ' SelectMainPlayer and MonitorMainPlayer are independent, so either, both or
                ' neither of the two main lists can receive soundsel11 from one double-click.
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel11)
                    End If
                End If
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS11.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for favoriteS12 with setting soundsel12, the last in this set of nine.
    ''' </summary>
    Private Sub favoriteS12_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS12.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If My.Forms.PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    Me.ChordsDJList1.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel12)
                End If
                If My.Forms.PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel12)
                    End If
                End If
                ' If HideSelecAfter is unchecked, favoriteS12 stays visible and can be
                ' double-clicked again, adding another copy to each checked list.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS12.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class

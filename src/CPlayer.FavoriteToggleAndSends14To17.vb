' Keeps a row of 26 favourite-sound labels in step with a toggle checkbox, and appends a stored
' sound to the chosen player lists when label 14, 15, 16 or 17 is double-clicked. Checking
' SelectionsCollageChk opens PlayerControl, starts Timer373 and reveals each label whose soundselN
' setting has a value. Each label is captioned with its AssignNameN text, or "S" when that text is
' blank. Unchecking stops the timer and hides all 26 labels. The double-click handlers act only
' while the toggle is checked, and they read PlayerControl's checkboxes to decide which list boxes
' receive the setting's value.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows
Imports WMPLib
Imports AxWMPLib
Imports System.Math
Imports System.Media
Imports System.Windows.Forms.AxHost
Imports System.Threading.Timer
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the toggle changes in either direction, so both branches must leave the labels
    ''' consistent with the new state. The checked branch does not hide labels whose setting is
    ''' empty; it only turns on the ones that have a value. Each slot N works the same way:
    ''' soundselN decides whether favoriteSN appears, and AssignNameN supplies its caption.
    ''' </summary>
    Private Sub SelectionsCollageChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectionsCollageChk.CheckedChanged
        Try
            ' Only the Checked state takes this branch; Unchecked and Indeterminate both fall to
            ' the hiding branch.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                ' PlayerControl is shown first because the double-click handlers read its
                ' SelectPlayer checkboxes to pick targets.
                PlayerControl.Show()
                ' Timer373 runs only while the toggle is checked, because the other branch stops
                ' it.
                Timer373.Start()
                ' The Then branch is deliberately empty, so an unset slot is skipped. In a VB
                ' string comparison, = Nothing also matches an empty string, so a null or empty
                ' value both skip.
                If My.Settings.soundsel1 = Nothing Then
                Else
                    ' Caption fallback: with AssignName1 blank the label reads "S"; with
                    ' AssignName1 = "Kick" it reads "Kick". The label is made visible either way
                    ' once the setting has a value.
                    If AssignName1.Text = "" Then
                        favoriteS1.Text = "S"
                        favoriteS1.Visible = True
                    Else
                        ' Here visibility is set before the text, the reverse of the blank-name
                        ' branch; either order gives the same final label.
                        favoriteS1.Visible = True
                        favoriteS1.Text = AssignName1.Text
                    End If
                End If
                ' Slots 2 through 25 repeat slot 1's check, each pairing soundselN, AssignNameN
                ' and favoriteSN by the same number, so a new slot needs all three renamed
                ' together.
                If My.Settings.soundsel2 = Nothing Then
                Else
                    If AssignName2.Text = "" Then
                        favoriteS2.Text = "S"
                        favoriteS2.Visible = True
                    Else
                        favoriteS2.Visible = True
                        favoriteS2.Text = AssignName2.Text
                    End If
                End If
                If My.Settings.soundsel3 = Nothing Then
                Else
                    If AssignName3.Text = "" Then
                        favoriteS3.Text = "S"
                        favoriteS3.Visible = True
                    Else
                        favoriteS3.Visible = True
                        favoriteS3.Text = AssignName3.Text
                    End If
                End If
                If My.Settings.soundsel4 = Nothing Then
                Else
                    If AssignName4.Text = "" Then
                        favoriteS4.Text = "S"
                        favoriteS4.Visible = True
                    Else
                        favoriteS4.Visible = True
                        favoriteS4.Text = AssignName4.Text
                    End If
                End If
                If My.Settings.soundsel5 = Nothing Then
                Else
                    If AssignName5.Text = "" Then
                        favoriteS5.Text = "S"
                        favoriteS5.Visible = True
                    Else
                        favoriteS5.Visible = True
                        favoriteS5.Text = AssignName5.Text
                    End If
                End If
                If My.Settings.soundsel6 = Nothing Then
                Else
                    If AssignName6.Text = "" Then
                        favoriteS6.Text = "S"
                        favoriteS6.Visible = True
                    Else
                        favoriteS6.Visible = True
                        favoriteS6.Text = AssignName6.Text
                    End If
                End If
                ' Labels with an empty setting keep whatever visibility they already had, because
                ' this branch never sets Visible to False.
                If My.Settings.soundsel7 = Nothing Then
                Else
                    If AssignName7.Text = "" Then
                        favoriteS7.Text = "S"
                        favoriteS7.Visible = True
                    Else
                        favoriteS7.Visible = True
                        favoriteS7.Text = AssignName7.Text
                    End If
                End If
                If My.Settings.soundsel8 = Nothing Then
                Else
                    If AssignName8.Text = "" Then
                        favoriteS8.Text = "S"
                        favoriteS8.Visible = True
                    Else
                        favoriteS8.Visible = True
                        favoriteS8.Text = AssignName8.Text
                    End If
                End If
                If My.Settings.soundsel9 = Nothing Then
                Else
                    If AssignName9.Text = "" Then
                        favoriteS9.Text = "S"
                        favoriteS9.Visible = True
                    Else
                        favoriteS9.Visible = True
                        favoriteS9.Text = AssignName9.Text
                    End If
                End If
                If My.Settings.soundsel10 = Nothing Then
                Else
                    If AssignName10.Text = "" Then
                        favoriteS10.Text = "S"
                        favoriteS10.Visible = True
                    Else
                        favoriteS10.Visible = True
                        favoriteS10.Text = AssignName10.Text
                    End If
                End If
                If My.Settings.soundsel11 = Nothing Then
                Else
                    If AssignName11.Text = "" Then
                        favoriteS11.Text = "S"
                        favoriteS11.Visible = True
                    Else
                        favoriteS11.Visible = True
                        favoriteS11.Text = AssignName11.Text
                    End If
                End If
                If My.Settings.soundsel12 = Nothing Then
                Else
                    If AssignName12.Text = "" Then
                        favoriteS12.Text = "S"
                        favoriteS12.Visible = True
                    Else
                        favoriteS12.Visible = True
                        favoriteS12.Text = AssignName12.Text
                    End If
                End If
                ' Slot 13's label is shown here, but its double-click routing lies outside this
                ' set of handlers, which covers only 14 to 17.
                If My.Settings.soundsel13 = Nothing Then
                Else
                    If AssignName13.Text = "" Then
                        favoriteS13.Text = "S"
                        favoriteS13.Visible = True
                    Else
                        favoriteS13.Visible = True
                        favoriteS13.Text = AssignName13.Text
                    End If
                End If
                ' Slots 14 to 17 have double-click handlers below that read these same settings,
                ' so a label shown here can route its sound at once.
                If My.Settings.soundsel14 = Nothing Then
                Else
                    If AssignName14.Text = "" Then
                        favoriteS14.Text = "S"
                        favoriteS14.Visible = True
                    Else
                        favoriteS14.Visible = True
                        favoriteS14.Text = AssignName14.Text
                    End If
                End If
                If My.Settings.soundsel15 = Nothing Then
                Else
                    If AssignName15.Text = "" Then
                        favoriteS15.Text = "S"
                        favoriteS15.Visible = True
                    Else
                        favoriteS15.Visible = True
                        favoriteS15.Text = AssignName15.Text
                    End If
                End If
                If My.Settings.soundsel16 = Nothing Then
                Else
                    If AssignName16.Text = "" Then
                        favoriteS16.Text = "S"
                        favoriteS16.Visible = True
                    Else
                        favoriteS16.Visible = True
                        favoriteS16.Text = AssignName16.Text
                    End If
                End If
                If My.Settings.soundsel17 = Nothing Then
                Else
                    If AssignName17.Text = "" Then
                        favoriteS17.Text = "S"
                        favoriteS17.Visible = True
                    Else
                        favoriteS17.Visible = True
                        favoriteS17.Text = AssignName17.Text
                    End If
                End If
                If My.Settings.soundsel18 = Nothing Then
                Else
                    If AssignName18.Text = "" Then
                        favoriteS18.Text = "S"
                        favoriteS18.Visible = True
                    Else
                        favoriteS18.Visible = True
                        favoriteS18.Text = AssignName18.Text
                    End If
                End If
                If My.Settings.soundsel19 = Nothing Then
                Else
                    If AssignName19.Text = "" Then
                        favoriteS19.Text = "S"
                        favoriteS19.Visible = True
                    Else
                        favoriteS19.Visible = True
                        favoriteS19.Text = AssignName19.Text
                    End If
                End If
                If My.Settings.soundsel20 = Nothing Then
                Else
                    If AssignName20.Text = "" Then
                        favoriteS20.Text = "S"
                        favoriteS20.Visible = True
                    Else
                        favoriteS20.Visible = True
                        favoriteS20.Text = AssignName20.Text
                    End If
                End If
                If My.Settings.soundsel21 = Nothing Then
                Else
                    If AssignName21.Text = "" Then
                        favoriteS21.Text = "S"
                        favoriteS21.Visible = True
                    Else
                        favoriteS21.Visible = True
                        favoriteS21.Text = AssignName21.Text
                    End If
                End If
                If My.Settings.soundsel22 = Nothing Then
                Else
                    If AssignName22.Text = "" Then
                        favoriteS22.Text = "S"
                        favoriteS22.Visible = True
                    Else
                        favoriteS22.Visible = True
                        favoriteS22.Text = AssignName22.Text
                    End If
                End If
                If My.Settings.soundsel23 = Nothing Then
                Else
                    If AssignName23.Text = "" Then
                        favoriteS23.Text = "S"
                        favoriteS23.Visible = True
                    Else
                        favoriteS23.Visible = True
                        favoriteS23.Text = AssignName23.Text
                    End If
                End If
                If My.Settings.soundsel24 = Nothing Then
                Else
                    If AssignName24.Text = "" Then
                        favoriteS24.Text = "S"
                        favoriteS24.Visible = True
                    Else
                        favoriteS24.Visible = True
                        favoriteS24.Text = AssignName24.Text
                    End If
                End If
                If My.Settings.soundsel25 = Nothing Then
                Else
                    If AssignName25.Text = "" Then
                        favoriteS25.Text = "S"
                        favoriteS25.Visible = True
                    Else
                        favoriteS25.Visible = True
                        favoriteS25.Text = AssignName25.Text
                    End If
                End If
                ' Unlike the earlier slots, an empty slot 26 returns from the handler. Since this
                ' is the last block, nothing after it is skipped and the result matches the other
                ' empty branches.
                If My.Settings.soundsel26 = Nothing Then
                    Exit Sub
                Else
                    If AssignName26.Text = "" Then
                        favoriteS26.Text = "S"
                        favoriteS26.Visible = True
                    Else
                        favoriteS26.Visible = True
                        favoriteS26.Text = AssignName26.Text
                    End If
                End If
            Else
                ' Writing Unchecked turns an Indeterminate state into Unchecked. That change can
                ' raise CheckedChanged again and re-enter this branch, where the write no longer
                ' changes anything.
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                ' Stopping the timer mirrors the start in the checked branch, so it never runs
                ' while the labels are hidden.
                Timer373.Stop()
                ' All 26 labels are hidden whatever their settings, but their captions are left as
                ' they are. The next check recomputes every caption from AssignNameN, so stale
                ' text is overwritten before it shows.
                favoriteS1.Visible = False
                favoriteS2.Visible = False
                favoriteS3.Visible = False
                favoriteS4.Visible = False
                favoriteS5.Visible = False
                favoriteS6.Visible = False
                favoriteS7.Visible = False
                favoriteS8.Visible = False
                favoriteS9.Visible = False
                favoriteS10.Visible = False
                favoriteS11.Visible = False
                favoriteS12.Visible = False
                favoriteS13.Visible = False
                favoriteS14.Visible = False
                favoriteS15.Visible = False
                favoriteS16.Visible = False
                favoriteS17.Visible = False
                favoriteS18.Visible = False
                favoriteS19.Visible = False
                favoriteS20.Visible = False
                favoriteS21.Visible = False
                favoriteS22.Visible = False
                favoriteS23.Visible = False
                favoriteS24.Visible = False
                favoriteS25.Visible = False
                favoriteS26.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shared by two buttons so either one can reopen the player-selection window without touching
    ''' the labels or the timer.
    ''' </summary>
    Private Sub SelectPlayerToSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectPlayerToSend.Click, CollageSenderOn.Click
        Try
            ' Calling Show on a form that is already visible only leaves it shown, so repeated
            ' clicks are harmless.
            PlayerControl.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking label 14 appends My.Settings.soundsel14 to every list whose target checkbox
    ''' on PlayerControl is checked. Each target is tested independently, so several lists can
    ''' receive the same value in one double-click. Example: if only SelectPlayer2 and
    ''' SelectMainPlayer are checked, the value goes to ChordsDJList2 and MainListBox1 and nowhere
    ''' else. No duplicate check is made, so a second double-click appends the value again.
    ''' </summary>
    Private Sub favoriteS14_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS14.MouseDoubleClick
        Try
            ' This guard makes the label inert while the toggle is off; the hiding branch above
            ' normally prevents the click anyway.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                ' SelectPlayer1 to SelectPlayer8 map one-to-one onto ChordsDJList1 to
                ' ChordsDJList8.
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel14)
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel14)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel14)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel14)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel14)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel14)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel14)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel14)
                End If
                ' SelectMainPlayer routes the value to this form's own MainListBox1, separate from
                ' the numbered player lists.
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel14)
                End If
                ' The monitor copy has two conditions. MonitorMainPlayer must be checked and the
                ' Screener form must be visible, so a hidden Screener's list receives nothing even
                ' when the box is checked.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel14)
                    End If
                End If
                ' With HideSelecAfter checked, the label disappears after one use. It stays hidden
                ' until the toggle is unchecked and checked again, which shows it again if its
                ' setting still has a value.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS14.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same routing as the label 14 handler, but it reads My.Settings.soundsel15 and hides
    ''' favoriteS15. The targets, their order and the HideSelecAfter behaviour are identical.
    ''' </summary>
    Private Sub favoriteS15_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS15.MouseDoubleClick
        Try
            ' No target is considered unless the toggle is Checked; an Indeterminate state sends
            ' nothing.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel15)
                End If
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel15)
                End If
                ' Checking Screener.Visible first keeps the monitor list from being filled while
                ' that window is closed or hidden.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel15)
                    End If
                End If
                ' Hiding only this label leaves the other favourites usable; HideSelecAfter
                ' applies to whichever label was just double-clicked.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS15.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copy of the routing for slot 16, taking the value from My.Settings.soundsel16. A change to
    ''' the target rules must be repeated in each per-slot handler to keep the slots consistent.
    ''' </summary>
    Private Sub favoriteS16_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS16.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel16)
                End If
                ' SelectPlayer8 is the last numbered target. Lists beyond ChordsDJList8 are not
                ' addressed by these handlers.
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel16)
                End If
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel16)
                    End If
                End If
                ' Only favoriteS16 is hidden here, and the stored setting and the lists it was
                ' added to are left unchanged.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS16.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copy of the routing for slot 17, taking the value from My.Settings.soundsel17. As in the
    ''' other handlers, the value is added as stored, without checking it again for emptiness at
    ''' click time.
    ''' </summary>
    Private Sub favoriteS17_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles favoriteS17.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel17)
                End If
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel17)
                End If
                ' The monitor copy is independent of SelectMainPlayer, so the same sound can land
                ' in both MainListBox1 and Screener's list in one double-click.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel17)
                    End If
                End If
                ' Hiding happens after every add, so the sound is sent before the label
                ' disappears, even when no target was checked.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS17.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

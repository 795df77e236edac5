' Double-click handlers on the CPlayer form copy a chosen entry into the playlists of whichever
' players are ticked on PlayerControl. The five ASelectText handlers take the clicked control's
' text and, while PlayerControl's selections routine is on, append it to ChordsDJList1 through
' ChordsDJList8, then give each list that had no selection a selected first item. The two
' favoriteS handlers take a saved string from My.Settings instead. They are gated by this form's
' SelectionsCollageChk, can also reach the main list and, when it is shown, the Screener form's
' main list, and can hide themselves afterward. Every handler reads the tick boxes at the moment
' of the click, so nothing carries over between clicks, and every handler discards any exception
' it meets.
Imports System
Imports System.Object
Imports Microsoft.Win32
Imports System.ComponentModel.Design
Imports Microsoft.VisualBasic.ControlChars

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When the selections routine is on, this appends ASelectText4.Text to the playlist of each of
    ''' players 1 to 8 whose SelectPlayer box is ticked. Each box is tested on its own, so any mix
    ''' of players works, and with none ticked nothing is added. Items.Add does not skip duplicates,
    ''' so each double-click adds another copy.
    ''' </summary>
    Private Sub ASelectText4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ASelectText4.MouseDoubleClick
        ' If anything inside throws, the Catch ends the handler at once. Lists updated before the
        ' failure keep the new entry, and the lists after it in the 1 to 8 order stay as they
        ' were.
        Try
            ' The master switch is read first. When it is not ticked the handler does nothing,
            ' however many players are ticked.
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(ASelectText4.Text)
                    ' The string literals are converted to numbers, so this compares SelectedIndex
                    ' with -1 and assigns 0. With an empty list, the added entry becomes item 0
                    ' and is selected. With two unselected items, the new entry is item 2, but
                    ' item 0 is selected. With item 1 already selected, that selection stays and
                    ' the new entry waits at the end.
                    If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(ASelectText4.Text)
                    If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(ASelectText4.Text)
                    If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(ASelectText4.Text)
                    If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(ASelectText4.Text)
                    If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(ASelectText4.Text)
                    If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(ASelectText4.Text)
                    If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(ASelectText4.Text)
                    If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same steps as ASelectText4_MouseDoubleClick, adding ASelectText5.Text. A change to one of
    ''' these five handlers has to be repeated in all of them.
    ''' </summary>
    Private Sub ASelectText5_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ASelectText5.MouseDoubleClick
        Try
            ' These handlers are switched by PlayerControl.StartSelectionsRoutine, while the
            ' favoriteS handlers are switched by this form's SelectionsCollageChk, so the two
            ' kinds of selection are turned on separately.
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(ASelectText5.Text)
                    ' Only the ASelectText handlers adjust SelectedIndex after adding; the
                    ' favoriteS handlers leave the selection as it was.
                    If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(ASelectText5.Text)
                    If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(ASelectText5.Text)
                    If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(ASelectText5.Text)
                    If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(ASelectText5.Text)
                    If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(ASelectText5.Text)
                    If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(ASelectText5.Text)
                    If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(ASelectText5.Text)
                    If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same steps as ASelectText4_MouseDoubleClick, adding ASelectText6.Text.
    ''' </summary>
    Private Sub ASelectText6_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ASelectText6.MouseDoubleClick
        Try
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' Items.Add takes the text as it stands, so an empty ASelectText6.Text still
                    ' adds a blank entry to every ticked list.
                    ChordsDJList1.Items.Add(ASelectText6.Text)
                    If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(ASelectText6.Text)
                    If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(ASelectText6.Text)
                    If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(ASelectText6.Text)
                    If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(ASelectText6.Text)
                    If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(ASelectText6.Text)
                    If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(ASelectText6.Text)
                    If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(ASelectText6.Text)
                    If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same steps as ASelectText4_MouseDoubleClick, adding ASelectText7.Text.
    ''' </summary>
    Private Sub ASelectText7_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ASelectText7.MouseDoubleClick
        Try
            ' Neither MainListBox1 nor the Screener list is touched here; only the favoriteS
            ' handlers reach those targets.
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(ASelectText7.Text)
                    If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(ASelectText7.Text)
                    If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(ASelectText7.Text)
                    If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(ASelectText7.Text)
                    If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(ASelectText7.Text)
                    If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(ASelectText7.Text)
                    If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(ASelectText7.Text)
                    If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(ASelectText7.Text)
                    If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as ASelectText4_MouseDoubleClick, adding ASelectText8.Text.
    ''' </summary>
    Private Sub ASelectText8_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ASelectText8.MouseDoubleClick
        Try
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(ASelectText8.Text)
                    If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(ASelectText8.Text)
                    If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(ASelectText8.Text)
                    If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(ASelectText8.Text)
                    If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(ASelectText8.Text)
                    If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(ASelectText8.Text)
                    If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(ASelectText8.Text)
                    If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(ASelectText8.Text)
                    ' After the last list the handler ends without hiding ASelectText8, so the
                    ' same entry can be double-clicked and added again and again. The favoriteS
                    ' controls can hide themselves after use through HideSelecAfter.
                    If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Appends the string held in the user setting soundsel2 to each ticked player's list, to the
    ''' main list, and to the Screener's list while Screener is shown, provided this form's
    ''' SelectionsCollageChk is ticked. It never sets SelectedIndex, so a list with no selection
    ''' still has none after the add. favoriteS3_MouseDoubleClick repeats these steps, so changes
    ''' here belong there too.
    ''' </summary>
    Private Sub favoriteS2_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles favoriteS2.MouseDoubleClick
        Try
            ' Without this tick the handler does nothing, and it does not hide the control either,
            ' since the hide step sits inside this block.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' The setting is read again for each target. Should any Add throw, the Catch
                    ' ends the handler, so later lists get nothing and the control is not hidden.
                    ChordsDJList1.Items.Add(My.Settings.soundsel2)
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel2)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel2)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel2)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel2)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel2)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel2)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel2)
                End If

                ' The main player is a target beyond players 1 to 8 with its own tick box. One
                ' click can put the same entry in the main list and in any of the eight lists.
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel2)
                End If
                ' Both tests must pass: monitoring ticked and Screener currently visible. While
                ' Screener is hidden the entry is skipped and is not added later when it is shown.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel2)
                    End If
                End If
                ' Hiding comes after all the adds, so this click still delivers its entry. A
                ' hidden control receives no more double-clicks, so the favourite stays used until
                ' its Visible is set back to True.
                If HideSelecAfter.CheckState = CheckState.Checked Then favoriteS2.Visible = False
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as favoriteS2_MouseDoubleClick, reading My.Settings.soundsel3 and hiding
    ''' favoriteS3 instead.
    ''' </summary>
    Private Sub favoriteS3_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles favoriteS3.MouseDoubleClick
        Try
            ' Shares SelectionsCollageChk with favoriteS2, so one tick box enables or disables
            ' both favourites together.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel3)
                End If
                ' As with favoriteS2, the main list is reached only through
                ' PlayerControl.SelectMainPlayer, independent of the eight player boxes.
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel3)
                End If
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    ' A hidden Screener is skipped here too, and nothing is queued for it.
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel3)
                    End If
                End If
                ' Only favoriteS3 is hidden; favoriteS2 keeps its own visibility and stays usable
                ' if it has not been clicked.
                If HideSelecAfter.CheckState = CheckState.Checked Then favoriteS3.Visible = False
            End If

        Catch ex As Exception
        End Try

    End Sub

End Class

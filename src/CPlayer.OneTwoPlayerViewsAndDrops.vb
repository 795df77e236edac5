' Handles the player form's layout and list input: toggling random-player mode, searching the
' first list, switching between one-player and two-player views, and taking files dropped onto
' lists 1, 4 and 8 or played from lists 4 and 8 by double-click or Enter. The handlers share no
' fields of their own. They act directly on the form's eight sets of controls (cmplayerN,
' ChordsDJListN, PlayerGroupN, DjPicboxN), on `My.Settings` and on the Menu form. They also call
' form routines such as display(), twoplayerreprod() and player1()/player4()/player8(). Every
' handler wraps its body in a Try with an empty Catch, so any failure simply stops that handler's
' remaining steps without notice. `Option Compare Text` makes the file's string comparisons
' case-insensitive.
Option Compare Text
Imports WMPLib
Imports IWshRuntimeLibrary
Imports PELNELIA.MArchivos
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports WMPLib.WMPPlaylistArray
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking random-player mode turns off fade-out, random items, the automatic DJ and all eight
    ''' search-autoplay boxes, and unchecks those boxes first so none fires later. It then lays the
    ''' eight lists out as a staircase and collapses the eight player groups into a column of short
    ''' bars. Unchecking re-enables those controls but restores neither the layout nor the autoplay
    ''' check states.
    ''' </summary>
    Public Sub randomplayers_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles randomplayers.CheckedChanged
        Try
            If randomplayers.Checked = True Then
                FadeOutInScnds.Enabled = False
                randomItems.Enabled = False
                AutomaticDJ.Enabled = False
                SrchAutoPlay.CheckState = CheckState.Unchecked
                srchautoplay2.CheckState = CheckState.Unchecked
                SrchAutoPlay3.CheckState = CheckState.Unchecked
                srchautoplay4.CheckState = CheckState.Unchecked
                srchautoplay5.CheckState = CheckState.Unchecked
                srchautoplay6.CheckState = CheckState.Unchecked
                srchautoplay7.CheckState = CheckState.Unchecked
                srchautoplay8.CheckState = CheckState.Unchecked
                SrchAutoPlay.Enabled = False
                srchautoplay2.Enabled = False
                SrchAutoPlay3.Enabled = False
                srchautoplay4.Enabled = False
                srchautoplay5.Enabled = False
                srchautoplay6.Enabled = False
                srchautoplay7.Enabled = False
                srchautoplay8.Enabled = False
                display()
                ' Each list sits about 39 pixels higher and 40 to 45 pixels further right than the
                ' one before: list 1 at (0,428), list 2 at (88,390), up to list 8 at (347,156).
                ChordsDJList1.Location = New System.Drawing.Point(0, 428)
                ChordsDJList2.Location = New System.Drawing.Point(88, 390)
                ChordsDJList3.Location = New System.Drawing.Point(132, 351)
                ChordsDJList4.Location = New System.Drawing.Point(172, 312)
                ChordsDJList5.Location = New System.Drawing.Point(214, 273)
                ChordsDJList6.Location = New System.Drawing.Point(258, 234)
                ChordsDJList7.Location = New System.Drawing.Point(302, 195)
                ChordsDJList8.Location = New System.Drawing.Point(347, 156)
                PlayerGroup1.Size = New Size(217, 38)
                PlayerGroup2.Size = New Size(217, 38)
                PlayerGroup3.Size = New Size(217, 38)
                PlayerGroup4.Size = New Size(217, 38)
                PlayerGroup5.Size = New Size(217, 38)
                PlayerGroup6.Size = New Size(217, 38)
                PlayerGroup7.Size = New Size(217, 38)
                PlayerGroup8.Size = New Size(217, 38)
                ' The groups all share X 640 and stack upward about 39 pixels apart, 422 down to
                ' 150, so each 38-pixel-high bar sits just above the previous one.
                PlayerGroup1.Location = New Point(640, 422)
                PlayerGroup2.Location = New Point(640, 384)
                PlayerGroup3.Location = New Point(640, 345)
                PlayerGroup4.Location = New Point(640, 306)
                PlayerGroup5.Location = New Point(640, 267)
                PlayerGroup6.Location = New Point(640, 228)
                PlayerGroup7.Location = New Point(640, 189)
                PlayerGroup8.Location = New Point(640, 150)
                ' Leaving here keeps the re-enable block below for the unchecked case only.
                Exit Sub
            End If

            AutomaticDJ.Enabled = True
            FadeOutInScnds.Enabled = True
            randomItems.Enabled = True
            ' The checkbox itself is enabled again too, in case other code disabled it.
            randomplayers.Enabled = True
            SrchAutoPlay.Enabled = True
            srchautoplay2.Enabled = True
            SrchAutoPlay3.Enabled = True
            srchautoplay4.Enabled = True
            srchautoplay5.Enabled = True
            srchautoplay6.Enabled = True
            srchautoplay7.Enabled = True
            srchautoplay8.Enabled = True
            ' Clears the matching menu toggle so the Menu form stops showing random mode as
            ' active.
            My.Forms.Menu.ActvRandomMP.CheckState = CheckState.Unchecked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Searches list 1 for the first item containing the search text and selects it. If search
    ''' autoplay is armed, it also plays that item in player 1.
    ''' </summary>
    Public Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Go.Click
        Try
            Dim Chain As String
            ' The loop does not stop at a match, so each later match replaces the selection. With
            ' items "Rock A", "Pop", "Rock B" and the search "rock", index 2 ends selected and
            ' srchnum shows 3.
            For I = 0 To (ChordsDJList1.Items.Count - 1)
                Chain = ChordsDJList1.Items(I)
                ' InStr returns the 1-based position of the match, or 0 when the text is not
                ' found, and VB treats any nonzero position as True. Lower-casing plus
                ' CompareMethod.Text make the match case-insensitive either way.
                If InStr(Chain.ToLower(), search.Text.ToLower(), CompareMethod.Text) Then
                    ' Item I itself is selected, so with duplicate names the copy that matched is
                    ' the one selected.
                    ChordsDJList1.SelectedIndex = I
                End If
                ' Updated on every pass, so it ends holding the last match's 1-based position.
                ' With no match it keeps the previous selection plus one, which is 0 when nothing
                ' was selected.
                srchnum.Text = ChordsDJList1.SelectedIndex + 1
            Next
            ' Plays whatever item is selected once the loop ends, which is the previous selection
            ' if nothing matched.
            If SrchAutoPlay.Checked = True Then
                Try


                    player1()
                    My.Forms.Menu.Unpause.Enabled = True
                    cmplayer1.Visible = True
                Catch
                End Try
            End If
            ' Unchecked after every search, so autoplay applies to one search and must be re-armed
            ' for the next.
            SrchAutoPlay.CheckState = System.Windows.Forms.CheckState.Unchecked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Switches to the one-player view, but only while player 1 is active; otherwise the click does
    ''' nothing. It shows only player 1 and list 1, stacks every player and list at one shared X so
    ''' the hidden ones overlap it, and shrinks player groups 2 to 8 to nothing.
    ''' </summary>
    Public Sub PictureBox1_Click_6(sender As System.Object, e As System.EventArgs) Handles oneplayerview.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ' While docked to the bottom, list 1's placement comes from the dock rather than
                ' the Location and width set further down. The two-player view undocks it again.
                ChordsDJList1.Dock = Windows.Forms.DockStyle.Bottom
                ' Hiding the picture boxes sits in its own Try so a failure there still lets the
                ' layout below run.
                Try

                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                Catch
                End Try

                ' In education mode, the picture boxes are laid out in the same 4×2 grid as the
                ' two-player view but each one is 874×340, and only the first is shown, so it
                ' covers the area.
                If EducChk.CheckState = CheckState.Checked Then
                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                    DjPicbox1.Location = New Point(0, 25)
                    DjPicbox2.Location = New Point(218, 25)
                    DjPicbox3.Location = New Point(435, 25)
                    DjPicbox4.Location = New Point(652, 25)
                    DjPicbox5.Location = New Point(0, 330)
                    DjPicbox6.Location = New Point(218, 330)
                    DjPicbox7.Location = New Point(435, 330)
                    DjPicbox8.Location = New Point(652, 330)
                    DjPicbox1.Size = New Size(874, 340)
                    DjPicbox2.Size = New Size(874, 340)
                    DjPicbox3.Size = New Size(874, 340)
                    DjPicbox4.Size = New Size(874, 340)
                    DjPicbox5.Size = New Size(874, 340)
                    DjPicbox6.Size = New Size(874, 340)
                    DjPicbox7.Size = New Size(874, 340)
                    DjPicbox8.Size = New Size(874, 340)
                    DjPicbox1.Visible = True
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                End If
                ' Clearing and saving this setting right away makes the cleared value persist even
                ' if a later step fails.
                My.Settings.ConfPlayView2 = Nothing
                My.Settings.Save()
                ' The first checked picture-view option decides player 1's size: one picture
                ' 872×605, eight pictures 434×365, random 217×191. With none checked it falls back
                ' to 807×306.
                If OnePicView.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New System.Drawing.Size(872, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New System.Drawing.Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New System.Drawing.Size(217, 191)
                Else
                    cmplayer1.Size = New System.Drawing.Size(807, 306)
                End If
                ' All eight players share the constant MOUSEEVENTF_MIDDLEDOWN as their X
                ' coordinate and Y 59, so they occupy the same spot and only visibility decides
                ' which one is seen.
                cmplayer1.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer2.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer3.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer4.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer5.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer6.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer7.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer8.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer1.Visible = True
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = False
                ChordsDJList1.Visible = True
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
                ' The lists likewise share one X and Y 375 and one 807×236 size, so any list made
                ' visible later appears in the same place.
                ChordsDJList1.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList2.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList3.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList4.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList5.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList6.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList7.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList8.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList1.Size = New Size(807, 236)
                ChordsDJList2.Size = New Size(807, 236)
                ChordsDJList3.Size = New Size(807, 236)
                ChordsDJList4.Size = New Size(807, 236)
                ChordsDJList5.Size = New Size(807, 236)
                ChordsDJList6.Size = New Size(807, 236)
                ChordsDJList7.Size = New Size(807, 236)
                ChordsDJList8.Size = New Size(807, 236)
                ' Player group 1 keeps a 217×195 panel only when the saved setting reads exactly
                ' "Active". Any other value collapses it to 0×0 like the other seven.
                If My.Settings.ViewRPlayer1 = "Active" Then
                    PlayerGroup1.Size = New Size(217, 195)
                Else
                    PlayerGroup1.Size = New Size(0, 0)
                End If
                PlayerGroup2.Size = New Size(0, 0)
                PlayerGroup3.Size = New Size(0, 0)
                PlayerGroup4.Size = New Size(0, 0)
                PlayerGroup5.Size = New Size(0, 0)
                PlayerGroup6.Size = New Size(0, 0)
                PlayerGroup7.Size = New Size(0, 0)
                PlayerGroup8.Size = New Size(0, 0)
                ' Lists 2 to 8 were already hidden above, so these lines set the same state again.
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Switches to the two-player view. It requires players 1 and 2 to be active, and otherwise
    ''' shows a bilingual English/Spanish warning and changes nothing.
    ''' </summary>
    Public Sub PictureBox2_Click_7(sender As System.Object, e As System.EventArgs) Handles twoplayerview.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked And ViewReprod2.CheckState = CheckState.Checked Then
                Try
                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                Catch
                End Try
                ' In education mode, display() and twoplayerreprod() run here and again just
                ' below, so they run twice in this case. The picture boxes form a 4-column, 2-row
                ' grid. The fourth column is 222 wide instead of 217, and the lower row is 325
                ' tall instead of 305.
                If EducChk.CheckState = CheckState.Checked Then
                    display()
                    twoplayerreprod()
                    DjPicbox1.Location = New Point(0, 25)
                    DjPicbox2.Location = New Point(218, 25)
                    DjPicbox3.Location = New Point(435, 25)
                    DjPicbox4.Location = New Point(652, 25)
                    DjPicbox5.Location = New Point(0, 330)
                    DjPicbox6.Location = New Point(218, 330)
                    DjPicbox7.Location = New Point(435, 330)
                    DjPicbox8.Location = New Point(652, 330)
                    DjPicbox1.Size = New Size(217, 305)
                    DjPicbox2.Size = New Size(217, 305)
                    DjPicbox3.Size = New Size(217, 305)
                    DjPicbox4.Size = New Size(222, 305)
                    DjPicbox5.Size = New Size(217, 325)
                    DjPicbox6.Size = New Size(217, 325)
                    DjPicbox7.Size = New Size(217, 325)
                    DjPicbox8.Size = New Size(222, 325)
                    ' Called only after every picture box has its final location and size.
                    ViewFrontPictures()
                End If
                display()
                twoplayerreprod()
                ' Undocking every list undoes the bottom dock set by the one-player view, so the
                ' lists go back to using their Location and Size.
                ChordsDJList1.Dock = Windows.Forms.DockStyle.None
                ChordsDJList2.Dock = Windows.Forms.DockStyle.None
                ChordsDJList3.Dock = Windows.Forms.DockStyle.None
                ChordsDJList4.Dock = Windows.Forms.DockStyle.None
                ChordsDJList5.Dock = Windows.Forms.DockStyle.None
                ChordsDJList6.Dock = Windows.Forms.DockStyle.None
                ChordsDJList7.Dock = Windows.Forms.DockStyle.None
                ChordsDJList8.Dock = Windows.Forms.DockStyle.None
                viewlinecontrolA.Visible = False
                viewlinecontrolB.Visible = False
                viewlinecontrolC.Visible = False
                viewlinecontrolD.Visible = False
                viewlinecontrolE.Visible = False
                viewlinecontrolF.Visible = False
                viewlinecontrolG.Visible = False
                viewlinecontrolH.Visible = False
                ' Unchecking players 3 to 8 leaves only players 1 and 2 marked active for this
                ' view.
                ViewReprod3.CheckState = CheckState.Unchecked
                ViewReprod4.CheckState = CheckState.Unchecked
                ViewReprod5.CheckState = CheckState.Unchecked
                ViewReprod6.CheckState = CheckState.Unchecked
                ViewReprod7.CheckState = CheckState.Unchecked
                ViewReprod8.CheckState = CheckState.Unchecked
            Else
                MsgBox("Activate Players 1 & 2." & Chr(13) & "Activar los Reproductores 1 y 2.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Brings player 8 and its list back into view and hides line control H, which otherwise takes
    ''' their place.
    ''' </summary>
    Public Sub HideWebPgBrw8_Click1(sender As System.Object, e As System.EventArgs) Handles HideWebPgBrw8.Click
        cmplayer8.Visible = True
        ChordsDJList8.Visible = True
        viewlinecontrolH.Visible = False
    End Sub
    ''' <summary>
    ''' Appends each dropped file path to list 1 in drop order. It does not check for duplicates, so
    ''' dropping the same file twice adds it twice.
    ''' </summary>
    Public Sub ChordsDJ1List_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList1.DragDrop
        Try
            '*** Obtiene la lista de items vinculados en el list ***
            Dim s() As String = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim Item As String
            For Each Item In s
                ChordsDJList1.Items.Add(Item)
            Next
            ' SelectedIndex is compared with and set from string literals that VB converts to
            ' numbers. The first item is selected only when nothing was selected, so an existing
            ' selection survives a drop.
            If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
            ' FormatNumber with 0 decimals adds the culture's digit grouping, so 1234 items would
            ' read like "1,234". Lists 4 and 8 show their plain count instead.
            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Allowing the drop only when file-drop data is present keeps DragDrop from firing for other
    ''' data, such as plain text. The handler above relies on that to get a path array.
    ''' </summary>
    Public Sub ChordsDJ1List_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList1.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Double-clicking list 4 plays its selected item in player 4 and makes player 4 visible.
    ''' </summary>
    Public Sub ChordsDJ4List_DoubleClick(sender As Object, e As System.EventArgs) Handles ChordsDJList4.DoubleClick
        Try
            player4()
            cmplayer4.Visible = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as list 1's drop handler, but for list 4 and its own counter.
    ''' </summary>
    Public Sub ChordsDJ4List_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList4.DragDrop
        Try
            '*** Obtiene la lista de items vinculados en el list ***
            Dim s() As String = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim Item As String
            For Each Item In s
                ChordsDJList4.Items.Add(Item)
            Next
            If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
            ' The count is assigned without FormatNumber, so it shows with no digit grouping.
            TCount4.Text = ChordsDJList4.Items.Count
        Catch
        End Try
    End Sub
    Public Sub ChordsDJ4List_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList4.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Enter (character code 13) in list 4 does the same thing as a double-click. Other keys fall
    ''' through to the list's normal handling.
    ''' </summary>
    Public Sub ChordsDJ4List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList4.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                Try ' to catch error during playing operations
                    player4()
                    Me.cmplayer4.Visible = True
                Catch

                End Try
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking list 8 plays its selected item in player 8 and makes player 8 visible.
    ''' </summary>
    Public Sub ChordsDJ8List_DoubleClick(sender As Object, e As System.EventArgs) Handles ChordsDJList8.DoubleClick
        Try
            player8()
            cmplayer8.Visible = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as list 1's drop handler, but for list 8 and its own counter.
    ''' </summary>
    Public Sub ChordsDJ8List_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList8.DragDrop
        Try
            '*** Obtiene la lista de items vinculados en el list ***
            Dim s() As String = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim Item As String
            For Each Item In s
                ChordsDJList8.Items.Add(Item)
            Next
            If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
            TCount8.Text = ChordsDJList8.Items.Count
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Accepts only file drops, the same as lists 1 and 4. Here the check is wrapped in a Try as
    ''' well.
    ''' </summary>
    Public Sub ChordsDJ8List_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList8.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Enter (character code 13) in list 8 plays the selected item in player 8, the same as a
    ''' double-click.
    ''' </summary>
    Public Sub ChordsDJ8List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList8.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                Try ' to catch error during playing operations
                    player8()
                    Me.cmplayer8.Visible = True
                Catch

                End Try
            End If
        Catch
        End Try
    End Sub
End Class

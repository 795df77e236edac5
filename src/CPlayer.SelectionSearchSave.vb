' Searches one of eight song lists for the text typed in a song box, selects the matching entry
' and stores it in the application settings. There are two parallel search routines. One is driven
' by SongBox1 and gated by schkActivatebox1, the other by SongBox2 and gated by schkActivatebox2,
' and each searches the list whose PlayerSs check box is ticked first, in order 1 to 8. A match is
' written to that list's own setting (searchSaverN for the first routine, searchSaverNb for the
' second) and saved at once, while both routines share the search and srchnum boxes for display.
Option Compare Text
Option Explicit On

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

''' <summary>
''' Scans every entry of the chosen list rather than stopping at the first hit, so when several
''' entries contain the SongBox1 text the last one ends up selected, saved and shown; with items
''' Alpha, Beta Song, Gamma Song and search text song, index 1 and then index 2 match, the settings
''' are saved twice, and Gamma Song with srchnum 3 is what remains.
''' </summary>
Public Sub subsearchsave()
        ' Any exception during the search, such as an item that is Nothing when ToLower is called
        ' on it, is swallowed by the empty Catch below, so work stops where it failed and whatever
        ' selection, settings and text were already written stay as they are.
        Try
            ' Nothing happens unless the first activation box is ticked, so calling this routine
            ' with it unticked changes no state at all.
            If schkActivatebox1.CheckState = CheckState.Checked Then
                ' Only one list is searched per call: the ElseIf chain takes the lowest-numbered
                ' ticked PlayerSs box, so with PlayerSs2 and PlayerSs5 both ticked only
                ' ChordsDJList2 is used.
                If PlayerSs1.CheckState = CheckState.Checked Then
                    ' The string is converted to the integer -1, which clears the selection so
                    ' that indexes read inside the loop reflect only matches found in this pass.
                    ChordsDJList1.SelectedIndex = "-1"
                    Dim ex, ew As Int32
                    Dim rt As String
                    ' With an empty list the loop body never runs, so the selection stays cleared
                    ' and srchnum, SongTransitSaver and the saved setting keep their old values.
                    For ew = 0 To ChordsDJList1.Items.Count - 1
                        rt = ChordsDJList1.Items.Item(ew)
                        ' InStr returns the 1-based position of the search text, or 0 when it is
                        ' absent; Option Compare Text already makes it ignore case and lowering
                        ' both sides folds case again, so Song, SONG and song all match.
                        If InStr(rt.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ' Position ew is selected, so with duplicate titles the copy being
                            ' scanned is selected, not the first equal item.
                            ChordsDJList1.SelectedIndex = ew
                            ' The setting is written and saved on every match, not once after the
                            ' loop, so the stored value ends as the last matching entry.
                            My.Settings.searchSaver1 = ChordsDJList1.SelectedItem
                            My.Settings.Save()
                            search.Text = rt
                        End If
                        ' This runs for every item, matched or not, and shows the 1-based position
                        ' of the current selection; before any match SelectedIndex is -1 so
                        ' srchnum shows 0, and a match at index 4 shows 5.
                        srchnum.Text = ChordsDJList1.SelectedIndex + 1
                        ex = ChordsDJList1.SelectedIndex + 1
                        ' Before the first match SelectedItem is Nothing; the box is refreshed
                        ' from the selection on every pass, not only when an entry matches.
                        SongTransitSaver.Text = ChordsDJList1.SelectedItem
                    Next ew
                ElseIf PlayerSs2.CheckState = CheckState.Checked Then
                    ' The branches for lists 2 to 8 repeat the list 1 search, differing only in
                    ' which list is scanned and which setting receives the match.
                    ChordsDJList2.SelectedIndex = "-1"
                    Dim ey, ez As Int32
                    Dim yh As String
                    For ez = 0 To ChordsDJList2.Items.Count - 1
                        yh = ChordsDJList2.Items.Item(ez)
                        If InStr(yh.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ChordsDJList2.SelectedIndex = ez
                            My.Settings.searchSaver2 = ChordsDJList2.SelectedItem
                            My.Settings.Save()
                            search.Text = yh
                        End If
                        srchnum.Text = ChordsDJList2.SelectedIndex + 1
                        ey = ChordsDJList2.SelectedIndex + 1
                        SongTransitSaver.Text = ChordsDJList2.SelectedItem
                    Next ez
                ElseIf PlayerSs3.CheckState = CheckState.Checked Then
                    ChordsDJList3.SelectedIndex = "-1"
                    Dim ab, ac As Int32
                    Dim de As String
                    For ac = 0 To ChordsDJList3.Items.Count - 1
                        de = ChordsDJList3.Items.Item(ac)
                        If InStr(de.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ChordsDJList3.SelectedIndex = ac
                            My.Settings.searchSaver3 = ChordsDJList3.SelectedItem
                            My.Settings.Save()
                            search.Text = de
                        End If
                        srchnum.Text = ChordsDJList3.SelectedIndex + 1
                        ab = ChordsDJList3.SelectedIndex + 1
                        SongTransitSaver.Text = ChordsDJList3.SelectedItem
                    Next ac
                ElseIf PlayerSs4.CheckState = CheckState.Checked Then
                    ChordsDJList4.SelectedIndex = "-1"
                    Dim cd, ce As Int32
                    Dim ff As String
                    For ce = 0 To ChordsDJList4.Items.Count - 1
                        ff = ChordsDJList4.Items.Item(ce)
                        If InStr(ff.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ChordsDJList4.SelectedIndex = ce
                            My.Settings.searchSaver4 = ChordsDJList4.SelectedItem
                            My.Settings.Save()
                            search.Text = ff
                        End If
                        srchnum.Text = ChordsDJList4.SelectedIndex + 1
                        cd = ChordsDJList4.SelectedIndex + 1
                        SongTransitSaver.Text = ChordsDJList4.SelectedItem
                    Next ce
                ElseIf PlayerSs5.CheckState = CheckState.Checked Then
                    ChordsDJList5.SelectedIndex = "-1"
                    Dim ef, eg As Int32
                    Dim fg As String
                    For eg = 0 To ChordsDJList5.Items.Count - 1
                        fg = ChordsDJList5.Items.Item(eg)
                        If InStr(fg.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ChordsDJList5.SelectedIndex = eg
                            My.Settings.searchSaver5 = ChordsDJList5.SelectedItem
                            My.Settings.Save()
                            search.Text = fg
                        End If
                        srchnum.Text = ChordsDJList5.SelectedIndex + 1
                        ef = ChordsDJList5.SelectedIndex + 1
                        SongTransitSaver.Text = ChordsDJList5.SelectedItem
                    Next eg
                ElseIf PlayerSs6.CheckState = CheckState.Checked Then
                    ChordsDJList6.SelectedIndex = "-1"
                    Dim eh, ei As Int32
                    Dim gh As String
                    For ei = 0 To ChordsDJList6.Items.Count - 1
                        gh = ChordsDJList6.Items.Item(ei)
                        If InStr(gh.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ChordsDJList6.SelectedIndex = ei
                            My.Settings.searchSaver6 = ChordsDJList6.SelectedItem
                            My.Settings.Save()
                            search.Text = gh
                        End If
                        srchnum.Text = ChordsDJList6.SelectedIndex + 1
                        eh = ChordsDJList6.SelectedIndex + 1
                        SongTransitSaver.Text = ChordsDJList6.SelectedItem
                    Next ei
                ElseIf PlayerSs7.CheckState = CheckState.Checked Then
                    ChordsDJList7.SelectedIndex = "-1"
                    Dim ej, ek As Int32
                    Dim hi As String
                    For ek = 0 To ChordsDJList7.Items.Count - 1
                        hi = ChordsDJList7.Items.Item(ek)
                        If InStr(hi.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ChordsDJList7.SelectedIndex = ek
                            My.Settings.searchSaver7 = ChordsDJList7.SelectedItem
                            My.Settings.Save()
                            search.Text = hi
                        End If
                        srchnum.Text = ChordsDJList7.SelectedIndex + 1
                        ej = ChordsDJList7.SelectedIndex + 1
                        SongTransitSaver.Text = ChordsDJList7.SelectedItem
                    Next ek
                ElseIf PlayerSs8.CheckState = CheckState.Checked Then
                    ChordsDJList8.SelectedIndex = "-1"
                    ' These names are declared inside this ElseIf branch only, so ek here is a
                    ' separate variable from the ek loop counter of the PlayerSs7 branch.
                    Dim ek, el As Int32
                    Dim ij As String
                    For el = 0 To ChordsDJList8.Items.Count - 1
                        ij = ChordsDJList8.Items.Item(el)
                        If InStr(ij.ToLower, SongBox1.Text.ToLower) <> 0 Then
                            ChordsDJList8.SelectedIndex = el
                            My.Settings.searchSaver8 = ChordsDJList8.SelectedItem
                            My.Settings.Save()
                            search.Text = ij
                        End If
                        srchnum.Text = ChordsDJList8.SelectedIndex + 1
                        ek = ChordsDJList8.SelectedIndex + 1
                        SongTransitSaver.Text = ChordsDJList8.SelectedItem
                    Next el
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same search as subsearchsave but driven by SongBox2, storing matches in the searchSaverNb
    ''' settings and mirroring the selection into SongTransitSaver2; both routines write the same
    ''' search and srchnum boxes, so whichever runs last decides what they show.
    ''' </summary>
    Public Sub subsearchsave2()
        Try
            ' This gate is separate from the one in subsearchsave, so the two activation boxes
            ' enable the two routines independently of each other.
            If schkActivatebox2.CheckState = CheckState.Checked Then
                ' The same PlayerSs boxes choose the list as in subsearchsave, so for a given tick
                ' state both routines search the same list.
                If PlayerSs1.CheckState = CheckState.Checked Then
                    ChordsDJList1.SelectedIndex = "-1"
                    Dim ex, ew As Int32
                    Dim rt As String
                    For ew = 0 To ChordsDJList1.Items.Count - 1
                        rt = ChordsDJList1.Items.Item(ew)
                        ' Only the search source differs from the first routine; matching is the
                        ' same case-folded substring test, and the last matching entry still wins.
                        If InStr(rt.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList1.SelectedIndex = ew
                            ' The b settings keep the SongBox2 match apart from the SongBox1 match
                            ' for the same list, so one routine's search does not overwrite the
                            ' other's saved entry.
                            My.Settings.searchSaver1b = ChordsDJList1.SelectedItem
                            My.Settings.Save()
                            search.Text = rt
                        End If
                        ' As in the first routine, srchnum is rewritten on every pass, ending as
                        ' the 1-based index of the last match, or 0 when nothing in the list
                        ' matched.
                        srchnum.Text = ChordsDJList1.SelectedIndex + 1
                        ex = ChordsDJList1.SelectedIndex + 1
                        SongTransitSaver2.Text = ChordsDJList1.SelectedItem
                    Next ew
                ElseIf PlayerSs2.CheckState = CheckState.Checked Then
                    ChordsDJList2.SelectedIndex = "-1"
                    Dim ey, ez As Int32
                    Dim yh As String
                    For ez = 0 To ChordsDJList2.Items.Count - 1
                        yh = ChordsDJList2.Items.Item(ez)
                        If InStr(yh.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList2.SelectedIndex = ez
                            My.Settings.searchSaver2b = ChordsDJList2.SelectedItem
                            My.Settings.Save()
                            search.Text = yh
                        End If
                        srchnum.Text = ChordsDJList2.SelectedIndex + 1
                        ey = ChordsDJList2.SelectedIndex + 1
                        SongTransitSaver2.Text = ChordsDJList2.SelectedItem
                    Next ez
                ElseIf PlayerSs3.CheckState = CheckState.Checked Then
                    ChordsDJList3.SelectedIndex = "-1"
                    Dim ab, ac As Int32
                    Dim de As String
                    For ac = 0 To ChordsDJList3.Items.Count - 1
                        de = ChordsDJList3.Items.Item(ac)
                        If InStr(de.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList3.SelectedIndex = ac
                            My.Settings.searchSaver3b = ChordsDJList3.SelectedItem
                            My.Settings.Save()
                            search.Text = de
                        End If
                        srchnum.Text = ChordsDJList3.SelectedIndex + 1
                        ab = ChordsDJList3.SelectedIndex + 1
                        SongTransitSaver2.Text = ChordsDJList3.SelectedItem
                    Next ac
                ElseIf PlayerSs4.CheckState = CheckState.Checked Then
                    ChordsDJList4.SelectedIndex = "-1"
                    Dim cd, ce As Int32
                    Dim ff As String
                    For ce = 0 To ChordsDJList4.Items.Count - 1
                        ff = ChordsDJList4.Items.Item(ce)
                        If InStr(ff.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList4.SelectedIndex = ce
                            My.Settings.searchSaver4b = ChordsDJList4.SelectedItem
                            My.Settings.Save()
                            search.Text = ff
                        End If
                        srchnum.Text = ChordsDJList4.SelectedIndex + 1
                        cd = ChordsDJList4.SelectedIndex + 1
                        SongTransitSaver2.Text = ChordsDJList4.SelectedItem
                    Next ce
                ElseIf PlayerSs5.CheckState = CheckState.Checked Then
                    ChordsDJList5.SelectedIndex = "-1"
                    Dim ef, eg As Int32
                    Dim fg As String
                    For eg = 0 To ChordsDJList5.Items.Count - 1
                        fg = ChordsDJList5.Items.Item(eg)
                        If InStr(fg.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList5.SelectedIndex = eg
                            My.Settings.searchSaver5b = ChordsDJList5.SelectedItem
                            My.Settings.Save()
                            search.Text = fg
                        End If
                        srchnum.Text = ChordsDJList5.SelectedIndex + 1
                        ef = ChordsDJList5.SelectedIndex + 1
                        SongTransitSaver2.Text = ChordsDJList5.SelectedItem
                    Next eg
                ElseIf PlayerSs6.CheckState = CheckState.Checked Then
                    ChordsDJList6.SelectedIndex = "-1"
                    Dim eh, ei As Int32
                    Dim gh As String
                    For ei = 0 To ChordsDJList6.Items.Count - 1
                        gh = ChordsDJList6.Items.Item(ei)
                        If InStr(gh.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList6.SelectedIndex = ei
                            My.Settings.searchSaver6b = ChordsDJList6.SelectedItem
                            My.Settings.Save()
                            search.Text = gh
                        End If
                        srchnum.Text = ChordsDJList6.SelectedIndex + 1
                        eh = ChordsDJList6.SelectedIndex + 1
                        SongTransitSaver2.Text = ChordsDJList6.SelectedItem
                    Next ei
                ElseIf PlayerSs7.CheckState = CheckState.Checked Then
                    ChordsDJList7.SelectedIndex = "-1"
                    Dim ej, ek As Int32
                    Dim hi As String
                    For ek = 0 To ChordsDJList7.Items.Count - 1
                        hi = ChordsDJList7.Items.Item(ek)
                        If InStr(hi.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList7.SelectedIndex = ek
                            My.Settings.searchSaver7b = ChordsDJList7.SelectedItem
                            My.Settings.Save()
                            search.Text = hi
                        End If
                        srchnum.Text = ChordsDJList7.SelectedIndex + 1
                        ej = ChordsDJList7.SelectedIndex + 1
                        SongTransitSaver2.Text = ChordsDJList7.SelectedItem
                    Next ek
                ElseIf PlayerSs8.CheckState = CheckState.Checked Then
                    ChordsDJList8.SelectedIndex = "-1"
                    ' As in subsearchsave, these names are scoped to this branch, so reusing ek
                    ' here does not collide with the PlayerSs7 branch's counter.
                    Dim ek, el As Int32
                    Dim ij As String
                    For el = 0 To ChordsDJList8.Items.Count - 1
                        ij = ChordsDJList8.Items.Item(el)
                        If InStr(ij.ToLower, SongBox2.Text.ToLower) <> 0 Then
                            ChordsDJList8.SelectedIndex = el
                            My.Settings.searchSaver8b = ChordsDJList8.SelectedItem
                            My.Settings.Save()
                            search.Text = ij
                        End If
                        srchnum.Text = ChordsDJList8.SelectedIndex + 1
                        ek = ChordsDJList8.SelectedIndex + 1
                        ' SongTransitSaver2 ends holding the last matching entry of list 8, or
                        ' Nothing from SelectedItem when no entry contained the SongBox2 text.
                        SongTransitSaver2.Text = ChordsDJList8.SelectedItem
                    Next el
                End If
            End If
        Catch
        End Try

    End Sub

End Class

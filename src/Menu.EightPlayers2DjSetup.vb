' Handles the eightplayers2 button: after a bilingual Yes/No prompt, it sets up the CPlayer form
' for eight players, fills its eight ChordsDJList boxes with media file paths and starts the first
' player. Each list is cleared and then filled by three passes in a fixed order: the user's My
' Music folder, then the Desktop, then C:\CmMusic when that folder exists. Each pass searches
' recursively with the same eight extensions. Each list gets its own fresh scan of those roots, so
' the folders are searched 24 times in all. While FadeOutOpt and SelectionsTiming are both
' unchecked, a progressload window shows each path and a running count; otherwise the lists fill
' silently. Everything runs on the UI thread inside one Try with an empty Catch, so the first
' exception stops the setup wherever it is and gives no message.
Option Compare Text

Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing in this handler yields to the message loop, so the menu and CPlayer repaint only
    ''' where Refresh is called and take no input until it returns. The folder scans are the slow
    ''' part, which is what the opening prompt warns about. Every step after the prompt sits in the
    ''' Try, so a failure part way leaves some lists filled, later lists untouched and the closing
    ''' layout steps not applied.
    ''' </summary>
    Private Sub eightplayers2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eightplayers2.Click

        Try
            ' MessageBox.Show returns a DialogResult, stored here as its numeric value and
            ' compared against DialogResult.Yes below. Any answer other than Yes skips the whole
            ' setup and changes nothing.
            Dim result As Integer = MessageBox.Show("This may take several minutes depending on the files you load." + vbCr + vbCr + _
                                                    "Would you like to Continue?" + vbCr + vbCr + _
                                                    "Esto podría tardar unos minutos dependiendo de los archivos a cargar." + vbCr + vbCr + _
                                                    "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' Everything from here to the end of the handler belongs to the Yes branch, including
            ' the final Opacity reset.
            If result = DialogResult.Yes Then


                ' The fade and the LoadScreen splash run only when the LoadScreen setting equals
                ' Nothing. Otherwise the menu stays visible at its current opacity while the lists
                ' fill.
                If My.Settings.LoadScreen = Nothing Then
                    ' The loop takes i = 90, 80, ..., 10, which is nine steps, so Opacity goes
                    ' from 0.9 down to 0.1 with a 50 ms sleep each, about 450 ms in all. Refresh
                    ' forces each step to be drawn, because the thread never returns to the
                    ' message loop during the fade.
                    For i = 90 To 10 Step -10
                        Me.Opacity = i / 100
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)

                    Next

                    ' After the fade the menu is left at 0.1 opacity and minimized. Only the last
                    ' line of this branch restores the opacity, so an exception during loading
                    ' leaves it faded.
                    Me.WindowState = FormWindowState.Minimized

                    ' The splash is shown modelessly, so the code goes straight on to the loading
                    ' below while it is up.
                    LoadScreen.Show()

                End If

                ' These mode buttons, including this one, are disabled before the long work
                ' starts, and nothing in this handler enables them again.
                DJWizard.Enabled = False
                oneplayer.Enabled = False
                twoplayers1.Enabled = False
                twoplayers2.Enabled = False

                eightplayers1.Enabled = False
                eightplayers2.Enabled = False
                eightplayers3.Enabled = False
                eightplayers4.Enabled = False


                ' Timer2 follows SelectionsTiming. The same check box also suppresses the progress
                ' window below, so with it checked the lists fill with no visible progress.
                If SelectionsTiming.CheckState = CheckState.Checked Then
                    Timer2.Start()
                Else
                    Timer2.Stop()
                End If

                ' These two blocks run in this order, and each caption takes the input laid over
                ' it. When rstextInp is empty the second block resets rsbox to the default even if
                ' the first block had just set it.
                If lsTextInp.Text <> "" Then
                    rsbox.Text = lsTextInp.Text
                Else
                    ' Example: with lsTextInp empty and rstextInp set to "B", this branch puts the
                    ' defaults on both boxes. The next block then puts "B" on lsbox, leaving rsbox
                    ' at its default.
                    lsbox.Text = "C   O   L   L   A   G   E"
                    rsbox.Text = "M   A   N   I   A"
                End If

                If rstextInp.Text <> "" Then
                    lsbox.Text = rstextInp.Text
                Else
                    lsbox.Text = "C   O   L   L   A   G   E"
                    rsbox.Text = "M   A   N   I   A"
                End If

                ' The sizes are set after the captions, so they are the last size values this
                ' handler gives these two labels, whatever text they received.
                lsbox.Size = New Size(265, 38)
                rsbox.Size = New Size(258, 38)

                AccessCMdia.Image = My.Resources.Ph7
                ' CPlayer is shown before any list is filled, so the ViewReprod boxes are checked
                ' and the layout routine runs on a form that is already open.
                CPlayer.Show()
                CPlayer.ViewReprod1.CheckState = CheckState.Checked
                CPlayer.ViewReprod2.CheckState = CheckState.Checked
                CPlayer.ViewReprod3.CheckState = CheckState.Checked
                CPlayer.ViewReprod4.CheckState = CheckState.Checked
                CPlayer.ViewReprod5.CheckState = CheckState.Checked
                CPlayer.ViewReprod6.CheckState = CheckState.Checked
                CPlayer.ViewReprod7.CheckState = CheckState.Checked
                CPlayer.ViewReprod8.CheckState = CheckState.Checked

                ' The first of two calls to this routine. The second runs at the end, after the
                ' docking and sizes set below, so anything it applies to those controls takes
                ' effect last.
                CPlayer.loadDifPlayersAndListsSizeSettings2()

                ' The selection of list 1 is saved before the Clear below, because Clear leaves
                ' SelectedIndex at -1. If nothing was selected, -1 is what gets stored. Only list
                ' 1 has its selection saved this way.
                My.Settings.AutTimS1 = CPlayer.ChordsDJList1.SelectedIndex
                CPlayer.ChordsDJList1.Items.Clear()

                ' The progress window is used only when FadeOutOpt and SelectionsTiming are both
                ' unchecked. This same test is repeated before every Show and inside every loop
                ' below. Changing one copy without the others would leave the window shown while
                ' its updates are skipped, or the reverse.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    ' Shown modelessly, so the loop below keeps running while it is open. Its
                    ' labels are repainted by explicit Refresh calls only.
                    progressload.Show()

                End If

                ' hcount is reloaded from the list's Items.Count after each Add. It serves both as
                ' the progress bar Maximum and as the "of N" figure, so the bar's range grows with
                ' every file added.
                Dim hcount As Integer

                ' There is one counter per folder pass, 24 in all, each starting at 1. A list's
                ' desktop and C:\CmMusic passes set theirs one past the files already in it. The
                ' names do not follow list or folder order, so check which pass uses which counter
                ' before changing one.
                Dim p1list As Integer = 1
                Dim p2list As Integer = 1
                Dim p3list As Integer = 1
                Dim p4list As Integer = 1
                Dim p5list As Integer = 1
                Dim p6list As Integer = 1
                Dim p7list As Integer = 1
                Dim p8list As Integer = 1



                ' which5 is never declared, and each of the 24 counters declared here is used by
                ' exactly one pass.
                Dim p1 As Integer = 1
                Dim p2 As Integer = 1
                Dim p3 As Integer = 1
                Dim p4 As Integer = 1
                Dim p5 As Integer = 1
                Dim p6 As Integer = 1
                Dim p7 As Integer = 1
                Dim p8 As Integer = 1
                Dim which1 As Integer = 1
                Dim which2 As Integer = 1
                Dim which3 As Integer = 1
                Dim which4 As Integer = 1
                Dim which6 As Integer = 1
                Dim which7 As Integer = 1
                Dim which8 As Integer = 1
                Dim which9 As Integer = 1

                ' List 1, first pass: My Music, searched through all subfolders. GetFiles returns
                ' the complete collection before the loop body runs, so on a large tree there is a
                ' pause with no progress shown. A path qualifies when it matches any of the eight
                ' patterns.
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    ' The Add comes before the progress test, so files are added in silent mode as
                    ' well. Only the display depends on the check boxes.
                    CPlayer.ChordsDJList1.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        ' For the first file the count is 1 and which8 is 1. Each later file
                        ' raises both by one, so in this pass Value always equals Maximum. This
                        ' works only because the list was cleared just before the pass started.
                        hcount = CPlayer.ChordsDJList1.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' Maximum is raised on the line above before Value is set. In the reverse
                        ' order, Value would briefly exceed the old Maximum, and a ProgressBar
                        ' throws on that, sending control to the empty Catch.
                        progressload.ProgressBar1.Value = which8

                        Dim jadd1 As String
                        jadd1 = FileName
                        ' The full path is shown and repainted at once. Without the Refresh the
                        ' label would not be redrawn until the whole handler finished.
                        progressload.EstadoContenido.Text = jadd1
                        progressload.EstadoContenido.Refresh()


                        ' Example: with 40 files under My Music, the last one reads "Adding /
                        ' Añadiendo 40 of / de 40".
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which8 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which8 = which8 + 1

                    End If

                Next
                ' The window is closed after the My Music pass and shown again just below. The
                ' Desktop pass has no Close of its own, so the Show before the C:\CmMusic pass
                ' finds the window still open.
                progressload.Close()


                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' The counter for the Desktop pass is taken from the count left by My Music rather
                ' than reset to 1. That keeps it equal to the new Maximum after each Add; starting
                ' at 1 would show "1 of 41" after 40 music files.
                which9 = CPlayer.ChordsDJList1.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    ' Desktop files go after the My Music entries in the same list, so list order
                    ' is My Music first, then Desktop, then C:\CmMusic. A folder reachable from
                    ' two roots would have its files listed twice.
                    CPlayer.ChordsDJList1.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList1.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' which9 starts one past the files already added from My Music, so the
                        ' count goes on across passes. After 40 music files, the first desktop
                        ' file reads "Adding 41 of 41".
                        progressload.ProgressBar1.Value = which9


                        Dim jadd2 As String
                        jadd2 = FileName
                        progressload.EstadoContenido.Text = jadd2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which9 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which9 = which9 + 1

                    End If

                Next

                ' At this point the window is still open from the Desktop pass, so this Show
                ' leaves it as it is.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' The path is fixed. All eight lists use it for their third pass, and each checks
                ' DirectoryExists again before searching.
                Dim pathpat As String = "C:\CmMusic"

                ' This folder is searched only when it exists. An unreadable subfolder under any
                ' of the three roots still makes GetFiles throw, and the exception lands in the
                ' empty Catch and leaves the remaining lists unfilled.
                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' Set inside the existence check, so the counter only takes a count when the
                ' folder is really searched. Example: 40 music files and 5 desktop files make the
                ' first C:\CmMusic file read "46 of 46".
                which1 = CPlayer.ChordsDJList1.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    ' GetFiles reports full paths under the root, so every entry in the list is an
                    ' absolute path, which is what the labels display.
                    CPlayer.ChordsDJList1.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList1.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = which1


                        Dim jadd3 As String
                        jadd3 = FileName
                        progressload.EstadoContenido.Text = jadd3
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which1 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which1 = which1 + 1

                    End If

                Next
                End If
                ' This Close runs whether or not C:\CmMusic existed, so the window shown just
                ' before the check is always closed here.
                progressload.Close()

                ' Clear above left SelectedIndex at -1, and adding items does not change it, so
                ' this branch runs after every fill. The string literals are converted to Integer
                ' implicitly. When all three sources were empty the list has no index 0, so it is
                ' left with no selection and the count below is still updated.
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList1.Items.Count > 0 Then
                    CPlayer.ChordsDJList1.SelectedIndex = "0"

                End If

                ' Items.Count is an Integer, converted to text implicitly for TCount. It counts
                ' the entries from all three passes.
                CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count

                ' List 2 repeats the same three passes with its own counters: p2list for My Music,
                ' p3list for the Desktop and p1 for C:\CmMusic. Unlike list 1, its selection is
                ' not saved before clearing.
                CPlayer.ChordsDJList2.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If


                ' A fresh recursive scan of My Music, not a copy of list 1. Files added to or
                ' removed from the folder since the first scan make this list differ.
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList2.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList2.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' p2list starts at 1 and matches the count after each Add only because
                        ' ChordsDJList2 was just cleared. If the Clear were removed, the bar would
                        ' start at 1 while Maximum already counted the old entries.
                        progressload.ProgressBar1.Value = p2list


                        Dim jt1 As String
                        jt1 = FileName
                        progressload.EstadoContenido.Text = jt1
                        progressload.EstadoContenido.Refresh()


                        ' The counter is raised only inside the progress branch. In silent mode it
                        ' stays at 1, which has no effect because nothing reads it.
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p2list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p2list = p2list + 1

                    End If

                Next
                ' The window closes between list 2's My Music pass and its Desktop pass, then
                ' reopens.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' The counter continues from list 2's My Music total. Example: 12 music files make
                ' the first desktop file read "Adding / Añadiendo 13 of / de 13".
                p3list = CPlayer.ChordsDJList2.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList2.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList2.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p3list


                        Dim jt2 As String
                        jt2 = FileName
                        progressload.EstadoContenido.Text = jt2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p3list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p3list = p3list + 1

                    End If

                Next

                ' The Desktop pass left the window open, so this Show changes nothing visible.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' p1 serves only list 2's C:\CmMusic pass, despite its name. It is reset from the
                ' count here, so its declared value of 1 is never displayed.
                p1 = CPlayer.ChordsDJList2.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList2.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList2.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p1


                        Dim jt3 As String
                        jt3 = FileName
                        progressload.EstadoContenido.Text = jt3
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p1 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p1 = p1 + 1

                    End If

                Next
                End If
                ' Closes the window before the selection step, whether or not the C:\CmMusic pass
                ' ran.
                progressload.Close()

                ' As with list 1, Clear left the index at -1. The first entry is therefore
                ' selected whenever any file was found, and an empty list keeps no selection.
                If CPlayer.ChordsDJList2.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList2.Items.Count > 0 Then
                    CPlayer.ChordsDJList2.SelectedIndex = "0"

                End If

                ' Shows list 2's total across the three passes.
                CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count

                ' List 3 uses p4list for My Music, p5list for the Desktop and p2 for C:\CmMusic.
                CPlayer.ChordsDJList3.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' Each new scan walks the whole My Music tree again. The wait before list 3's
                ' first progress update is about as long as the one before list 1's.
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList3.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList3.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' As in the earlier My Music passes, p4list equals the count right after
                        ' each Add because the list was cleared first.
                        progressload.ProgressBar1.Value = p4list


                        Dim kt1 As String
                        kt1 = FileName
                        progressload.EstadoContenido.Text = kt1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p4list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p4list = p4list + 1

                    End If

                Next
                ' Closed here and reopened just below for the Desktop pass.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' Example: with 7 music files the first desktop file reads "8 of 8". With none it
                ' reads "1 of 1".
                p5list = CPlayer.ChordsDJList3.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList3.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        ' hcount is the whole list's count so far, not just the files from this
                        ' pass, so the "of" figure starts above this pass's own file count.
                        hcount = CPlayer.ChordsDJList3.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p5list


                        Dim kt2 As String
                        kt2 = FileName
                        progressload.EstadoContenido.Text = kt2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p5list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p5list = p5list + 1

                    End If

                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' If the folder is missing, this pass is skipped entirely and p2 keeps its
                ' declared value, which nothing reads.
                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' p2 is list 3's C:\CmMusic counter, taken from the count after its My Music and
                ' Desktop passes.
                p2 = CPlayer.ChordsDJList3.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList3.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList3.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p2


                        Dim kt3 As String
                        kt3 = FileName
                        progressload.EstadoContenido.Text = kt3
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p2 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p2 = p2 + 1

                    End If

                Next
                End If
                ' After this Close the window is shown again for list 4.
                progressload.Close()

                ' Selecting the first entry here happens after every file is in, so that entry is
                ' always the first My Music path, or the first Desktop path when My Music had
                ' none.
                If CPlayer.ChordsDJList3.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList3.Items.Count > 0 Then
                    CPlayer.ChordsDJList3.SelectedIndex = "0"

                End If

                ' TCount3 is filled only after all three passes, so it never shows a partial
                ' count.
                CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count

                ' List 4 uses p7list for My Music, p8list for the Desktop and p6 for C:\CmMusic.
                CPlayer.ChordsDJList4.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList4.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList4.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' p7list is declared at 1, so this pass's display starts at "1 of 1".
                        progressload.ProgressBar1.Value = p7list


                        Dim lt1 As String
                        lt1 = FileName
                        progressload.EstadoContenido.Text = lt1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p7list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p7list = p7list + 1

                    End If

                Next
                ' The window closes after list 4's My Music pass only. The Desktop and C:\CmMusic
                ' passes share the next opening.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' Example: after 25 music files, p8list starts at 26, matching Maximum once the
                ' first desktop file is added.
                p8list = CPlayer.ChordsDJList4.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList4.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList4.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' Value equals Maximum after each Add, so the bar stays full during the
                        ' pass. The moving figure is the count in EstadoCorrida.
                        progressload.ProgressBar1.Value = p8list


                        Dim mt1 As String
                        mt1 = FileName
                        progressload.EstadoContenido.Text = mt1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p8list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p8list = p8list + 1

                    End If

                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' Each list's third pass runs its own DirectoryExists check. A folder created or
                ' removed during loading can therefore be searched for some lists and not for
                ' others.
                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' p6 is list 4's C:\CmMusic counter, set from the count built by the two earlier
                ' passes.
                p6 = CPlayer.ChordsDJList4.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList4.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList4.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p6


                        Dim mt2 As String
                        mt2 = FileName
                        progressload.EstadoContenido.Text = mt2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p6 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p6 = p6 + 1

                    End If

                Next
                End If
                ' This Close ends list 4's progress display.
                progressload.Close()

                ' The same selection rule as lists 1 to 3: index 0 only when the list has entries.
                If CPlayer.ChordsDJList4.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList4.Items.Count > 0 Then
                    CPlayer.ChordsDJList4.SelectedIndex = "0"

                End If

                CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count

                ' List 5 uses p3 for My Music, p6list for the Desktop and p4 for C:\CmMusic.
                CPlayer.ChordsDJList5.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList5.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList5.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' p3 is declared at 1 and is used by this pass only, so after the clear it
                        ' tracks the count of list 5.
                        progressload.ProgressBar1.Value = p3


                        Dim pt1 As String
                        pt1 = FileName
                        progressload.EstadoContenido.Text = pt1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p3 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p3 = p3 + 1

                    End If

                Next
                ' Closed after My Music and reopened below for the Desktop pass.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' Example: 3 music files give p6list = 4, so the first desktop file reads "4 of
                ' 4".
                p6list = CPlayer.ChordsDJList5.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList5.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList5.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p6list


                        Dim nt1 As String
                        nt1 = FileName
                        progressload.EstadoContenido.Text = nt1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p6list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p6list = p6list + 1

                    End If

                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' p4 is taken from list 5's count once its first two passes are done, so the
                ' display continues from where the Desktop pass stopped.
                p4 = CPlayer.ChordsDJList5.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList5.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList5.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p4


                        Dim nt2 As String
                        nt2 = FileName
                        progressload.EstadoContenido.Text = nt2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p4 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p4 = p4 + 1

                    End If

                Next
                End If
                ' Closes list 5's progress display whether or not the C:\CmMusic folder was
                ' searched.
                progressload.Close()

                ' Entries exist only if at least one of the three roots had a matching file.
                If CPlayer.ChordsDJList5.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList5.Items.Count > 0 Then
                    CPlayer.ChordsDJList5.SelectedIndex = "0"

                End If

                CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count

                ' List 6 uses p1list for My Music, p5 for the Desktop and which7 for C:\CmMusic.
                CPlayer.ChordsDJList6.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList6.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList6.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' p1list belongs to list 6, not list 1. It starts at 1 because
                        ' ChordsDJList6 was cleared just above.
                        progressload.ProgressBar1.Value = p1list


                        Dim ot1 As String
                        ot1 = FileName
                        progressload.EstadoContenido.Text = ot1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p1list & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p1list = p1list + 1

                    End If

                Next
                ' Closed here and opened again for the Desktop pass below.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' p5 continues from list 6's My Music count. Example: 100 music files make the
                ' first desktop file read "101 of 101".
                p5 = CPlayer.ChordsDJList6.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList6.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList6.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p5


                        Dim pt2 As String
                        pt2 = FileName
                        progressload.EstadoContenido.Text = pt2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p5 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p5 = p5 + 1

                    End If

                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' which7 is list 6's C:\CmMusic counter, set from the count after that list's
                ' Desktop pass.
                which7 = CPlayer.ChordsDJList6.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList6.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList6.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = which7


                        Dim ot2 As String
                        ot2 = FileName
                        progressload.EstadoContenido.Text = ot2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which7 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which7 = which7 + 1

                    End If

                Next
                End If
                ' Ends list 6's progress display.
                progressload.Close()

                ' Selects list 6's first entry under the same rule as the other lists.
                If CPlayer.ChordsDJList6.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList6.Items.Count > 0 Then
                    CPlayer.ChordsDJList6.SelectedIndex = "0"

                End If

                CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count

                ' List 7 uses p7 for My Music, which4 for the Desktop and p8 for C:\CmMusic.
                CPlayer.ChordsDJList7.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If


                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList7.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList7.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' p7 starts at 1, matching the count of the freshly cleared list after its
                        ' first Add.
                        progressload.ProgressBar1.Value = p7


                        Dim qt1 As String
                        qt1 = FileName
                        progressload.EstadoContenido.Text = qt1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p7 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p7 = p7 + 1

                    End If

                Next
                ' Closed after list 7's My Music pass and reopened below.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' which4 continues from list 7's My Music count, so the display runs without a
                ' break into the Desktop files.
                which4 = CPlayer.ChordsDJList7.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList7.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList7.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = which4


                        Dim rt1 As String
                        rt1 = FileName
                        progressload.EstadoContenido.Text = rt1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which4 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which4 = which4 + 1

                    End If

                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' p8 takes list 7's count after its Desktop pass. With no music or desktop files
                ' it starts at 1.
                p8 = CPlayer.ChordsDJList7.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList7.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList7.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = p8


                        Dim rt2 As String
                        rt2 = FileName
                        progressload.EstadoContenido.Text = rt2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & p8 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        p8 = p8 + 1

                    End If

                Next
                End If
                ' Ends list 7's progress display.
                progressload.Close()

                ' With any files found, list 7 is left with its first entry selected.
                If CPlayer.ChordsDJList7.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList7.Items.Count > 0 Then
                    CPlayer.ChordsDJList7.SelectedIndex = "0"

                End If

                CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count

                ' List 8, the last one, uses which2 for My Music, which3 for the Desktop and
                ' which6 for C:\CmMusic.
                CPlayer.ChordsDJList8.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If


                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList8.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList8.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        ' which2 starts at 1 because ChordsDJList8 was cleared just above.
                        progressload.ProgressBar1.Value = which2


                        Dim ht1 As String
                        ht1 = FileName
                        progressload.EstadoContenido.Text = ht1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which2 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which2 = which2 + 1

                    End If

                Next
                ' Closed after list 8's My Music pass and reopened below for the Desktop.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                ' Example: 9 music files give which3 = 10, so the first desktop file reads "10 of
                ' 10".
                which3 = CPlayer.ChordsDJList8.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.Desktop,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList8.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList8.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = which3


                        Dim it1 As String
                        it1 = FileName
                        progressload.EstadoContenido.Text = it1
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which3 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which3 = which3 + 1

                    End If

                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    'do nothing
                Else

                    progressload.Show()

                End If

                If My.Computer.FileSystem.DirectoryExists(pathpat) Then
                ' which6 continues from list 8's count after the Desktop pass.
                which6 = CPlayer.ChordsDJList8.Items.Count + 1
                For Each FileName As String In My.Computer.FileSystem.GetFiles(
                                pathpat, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList8.Items.Add(FileName)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                        'do nothing
                    Else

                        hcount = CPlayer.ChordsDJList8.Items.Count()
                        'Updates the Total Ammount of Songs / Actualiza la Cantidad Total de Canciones
                        progressload.ProgressBar1.Maximum = hcount
                        progressload.ProgressBar1.Value = which6


                        Dim it2 As String
                        it2 = FileName
                        progressload.EstadoContenido.Text = it2
                        progressload.EstadoContenido.Refresh()


                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & which6 & " of / de " & hcount
                        progressload.EstadoCorrida.Refresh()
                        which6 = which6 + 1

                    End If

                Next
                End If
                ' Closes the progress window for the last time in the loading phase.
                progressload.Close()

                ' After this block all eight lists have been filled, and each non-empty list has
                ' its first entry selected.
                If CPlayer.ChordsDJList8.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList8.Items.Count > 0 Then
                    CPlayer.ChordsDJList8.SelectedIndex = "0"

                End If

                ' This is the last count label. From here on the handler only arranges CPlayer and
                ' starts playback.
                CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count

                ' A second Close after the one that ended list 8's passes.
                progressload.Close()

                ' All eight DjPicbox pictures are hidden before the players are set up.
                CPlayer.DjPicbox1.Visible = False
                CPlayer.DjPicbox2.Visible = False
                CPlayer.DjPicbox3.Visible = False
                CPlayer.DjPicbox4.Visible = False
                CPlayer.DjPicbox5.Visible = False
                CPlayer.DjPicbox6.Visible = False
                CPlayer.DjPicbox7.Visible = False
                CPlayer.DjPicbox8.Visible = False

                ' playselec1 is hidden and Pause1 shown before player1 runs. Because
                ' playselec1.Visible is set to False here, the first Group block further down
                ' always runs.
                CPlayer.playselec1.Visible = False
                CPlayer.Pause1.Visible = True

                ' player1 runs only after every list has been filled and given its first
                ' selection, so list 1 already holds its entries and selected index at this call.
                CPlayer.player1()

                CPlayer.cmplayer1.Visible = True
                ' Unpause on this menu is enabled here, while the mode buttons disabled earlier
                ' stay off.
                Unpause.Enabled = True
                CPlayer.SwitchContrlsFkeys2.CheckState = CheckState.Checked

                ' TrackBar2 through TrackBar8 are set to 100, and TrackBar1 is not touched. Each
                ' assignment throws if 100 lies outside that bar's Minimum to Maximum range, and
                ' the empty Catch would then skip everything below.
                CPlayer.Timer33.Start()
                CPlayer.TrackBar2.Value = 100
                CPlayer.TrackBar3.Value = 100
                CPlayer.TrackBar4.Value = 100
                CPlayer.TrackBar5.Value = 100
                CPlayer.TrackBar6.Value = 100
                CPlayer.TrackBar7.Value = 100
                CPlayer.TrackBar8.Value = 100

                ' Only list 1 is docked to the bottom. With Bottom docking its width follows the
                ' parent and only the 236 height set below is kept, while the other seven lists,
                ' undocked, take the full 807 by 236 size.
                CPlayer.ChordsDJList1.Dock = DockStyle.Bottom
                CPlayer.ChordsDJList2.Dock = DockStyle.None
                CPlayer.ChordsDJList3.Dock = DockStyle.None
                CPlayer.ChordsDJList4.Dock = DockStyle.None
                CPlayer.ChordsDJList5.Dock = DockStyle.None
                CPlayer.ChordsDJList6.Dock = DockStyle.None
                CPlayer.ChordsDJList7.Dock = DockStyle.None
                CPlayer.ChordsDJList8.Dock = DockStyle.None

                CPlayer.ChordsDJList1.Size = New Size(807, 236)
                CPlayer.ChordsDJList2.Size = New Size(807, 236)
                CPlayer.ChordsDJList3.Size = New Size(807, 236)
                CPlayer.ChordsDJList4.Size = New Size(807, 236)
                CPlayer.ChordsDJList5.Size = New Size(807, 236)
                CPlayer.ChordsDJList6.Size = New Size(807, 236)
                CPlayer.ChordsDJList7.Size = New Size(807, 236)
                CPlayer.ChordsDJList8.Size = New Size(807, 236)

                ' cmplayer1 was already made visible before the trackbars were set. This block
                ' shows all eight players together.
                CPlayer.cmplayer1.Visible = True
                CPlayer.cmplayer2.Visible = True
                CPlayer.cmplayer3.Visible = True
                CPlayer.cmplayer4.Visible = True
                CPlayer.cmplayer5.Visible = True
                CPlayer.cmplayer6.Visible = True
                CPlayer.cmplayer7.Visible = True
                CPlayer.cmplayer8.Visible = True

                ' These five menu selectors get fixed sizes, the widest being PlayersMainSel at
                ' 290 by 25.
                CPlayer.PicturesMainSel.Size = New Size(75, 25)
                CPlayer.ConfigMainSel.Size = New Size(98, 25)
                CPlayer.PlayersMainSel.Size = New Size(290, 25)
                CPlayer.MiscMainSel.Size = New Size(98, 25)
                CPlayer.HelpMainSel.Size = New Size(82, 25)

                ' CPlayer is restored to a normal window once its layout is set, which brings it
                ' back if it was minimized or maximized.
                CPlayer.WindowState = FormWindowState.Normal

                ' Each of the eight blocks below swaps Groupdown for GroupUp and enables its
                ' paired timer, Timer50 through Timer64 in steps of two, only when that player's
                ' playselec is hidden. Blocks 2 to 8 depend on visibility set outside this
                ' handler.
                If CPlayer.playselec1.Visible = False Then

                    CPlayer.Groupdown.Visible = False
                    CPlayer.Timer50.Enabled = True

                    CPlayer.GroupUp.Visible = True


                End If

                ' Player 2's group is switched only when playselec2 is not visible. Otherwise
                ' Groupdown2 and Timer52 keep their current state.
                If CPlayer.playselec2.Visible = False Then

                    CPlayer.Groupdown2.Visible = False
                    CPlayer.Timer52.Enabled = True

                    CPlayer.GroupUp2.Visible = True


                End If

                ' Same swap for player 3 with Timer54, run only when playselec3 is hidden.
                If CPlayer.playselec3.Visible = False Then

                    CPlayer.Groupdown3.Visible = False
                    CPlayer.Timer54.Enabled = True

                    CPlayer.GroupUp3.Visible = True


                End If

                ' Same swap for player 4 with Timer56.
                If CPlayer.playselec4.Visible = False Then

                    CPlayer.Groupdown4.Visible = False
                    CPlayer.Timer56.Enabled = True

                    CPlayer.GroupUp4.Visible = True


                End If

                ' Same swap for player 5 with Timer58.
                If CPlayer.playselec5.Visible = False Then

                    CPlayer.Groupdown5.Visible = False
                    CPlayer.Timer58.Enabled = True

                    CPlayer.GroupUp5.Visible = True


                End If

                ' Same swap for player 6 with Timer60.
                If CPlayer.playselec6.Visible = False Then

                    CPlayer.Groupdown6.Visible = False
                    CPlayer.Timer60.Enabled = True

                    CPlayer.GroupUp6.Visible = True


                End If

                ' Same swap for player 7 with Timer62.
                If CPlayer.playselec7.Visible = False Then

                    CPlayer.Groupdown7.Visible = False
                    CPlayer.Timer62.Enabled = True

                    CPlayer.GroupUp7.Visible = True


                End If

                ' Same swap for player 8 with Timer64, the last of the paired timers.
                If CPlayer.playselec8.Visible = False Then

                    CPlayer.Groupdown8.Visible = False
                    CPlayer.Timer64.Enabled = True

                    CPlayer.GroupUp8.Visible = True


                End If

                ' randomplayers is checked after all eight players and groups are set.
                CPlayer.randomplayers.CheckState = CheckState.Checked

                ' This second call follows the docking, sizing and visibility changes above, so
                ' whatever it sets on those controls is what stays.
                CPlayer.loadDifPlayersAndListsSizeSettings2()
                ' Opacity is a fraction in which 1 is fully opaque, and Form clamps larger values
                ' to 1, so 100 undoes the fade to 0.1. The menu stays minimized, and the line is
                ' reached only if nothing above threw.
                Me.Opacity = 100

            End If

        Catch

        End Try

    End Sub
End Class

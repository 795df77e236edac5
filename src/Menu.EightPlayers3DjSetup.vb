' Handles the eightplayers3 button on Menu by filling all eight CPlayer playlists with media files
' and switching CPlayer into a layout with every player shown. After a Yes in the confirm box, it
' may fade and minimize Menu, then disables the mode buttons. Each of ChordsDJList1 to
' ChordsDJList8 is then cleared and refilled from three scans in a fixed order: the user's Music
' folder, the Desktop, and C:\CmMusic when that folder exists. Unless FadeOutOpt or
' SelectionsTiming is checked, a progressload window shows the current path and a running count
' during each scan. Each filled list gets a first selection and has its count written to its
' TCount label. Only after all eight lists are filled does player1 start and the layout, volume
' and group panels get set, and the whole body sits in one Try whose empty Catch ends the handler
' silently on any exception.
Option Compare Text
Imports System.IO
Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything runs on the UI thread. Every scan, Sleep and Refresh blocks the message loop
    ''' until it finishes, so the progress labels and the fading form call Refresh themselves
    ''' instead of waiting for a normal paint.
    ''' </summary>
    Private Sub eightplayers3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eightplayers3.Click
        ' Any exception from the scans, the progress window or the CPlayer calls jumps to the
        ' empty Catch at the end. The handler then stops where it failed: buttons already disabled
        ' stay disabled, lists already refilled keep their items, and no message is shown.
        Try


            ' Chr(13) is a carriage return, and doubling it leaves a blank line between the
            ' English and Spanish halves of the prompt. Only a Yes answer reaches the setup below;
            ' any other answer leaves Menu and CPlayer as they were.
            Dim result10 As DialogResult = MessageBox.Show("This may take several minutes depending on the files you load." & Chr(13) & Chr(13) & "Would you like to Continue?" & Chr(13) & Chr(13) & "Esto podría tardar unos minutos dependiendo de los archivos a cargar." & Chr(13) & Chr(13) & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If result10 = DialogResult.Yes Then
                ' The fade and minimize run only when the LoadScreen setting compares equal to
                ' Nothing. Any other value skips them and goes straight to disabling the buttons,
                ' and Menu stays at full opacity throughout.
                If My.Settings.LoadScreen = Nothing Then

                    ' The loop sets opacity to 0.9, 0.8 and so on down to 0.1. That is nine passes
                    ' of 50 ms each, about 450 ms in which the form cannot respond.
                    Dim Fadenumb As Integer = 90
                    While (Fadenumb >= 10)
                        Me.Opacity = Fadenumb / 100
                        ' Refresh repaints at once, because Sleep keeps the message loop from
                        ' painting between the steps, and without it the fade would not be seen.
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)
                        Fadenumb = Fadenumb - 10
                    End While
                    ' The form is minimized while its Opacity is still 0.1, and full opacity is
                    ' only restored at the very end of the setup.
                    Me.WindowState = FormWindowState.Minimized
                    ' LoadScreen is opened with Show rather than ShowDialog, so the handler
                    ' carries straight on into the scans while it is open.
                    LoadScreen.Show()

                End If


                ' The mode buttons are disabled before any scan starts, so they cannot be clicked
                ' while the handler is blocked. Nothing in this handler enables them again.
                DJWizard.Enabled = False
                oneplayer.Enabled = False
                twoplayers1.Enabled = False
                twoplayers2.Enabled = False
                eightplayers1.Enabled = False
                eightplayers2.Enabled = False
                eightplayers3.Enabled = False

                eightplayers4.Enabled = False
                ' Timer2 runs only when SelectionsTiming is checked. Otherwise it is stopped,
                ' whatever state an earlier mode left it in.
                If SelectionsTiming.CheckState = CheckState.Checked Then
                    Timer2.Start()
                Else
                    Timer2.Stop()
                End If

                ' For example, with both input boxes filled, rsbox ends up with lsTextInp's text
                ' and lsbox with rstextInp's text. With both empty, both labels get the default
                ' pair.
                If lsTextInp.Text <> "" Then
                    rsbox.Text = lsTextInp.Text
                Else
                    lsbox.Text = "C   O   L   L   A   G   E"
                    rsbox.Text = "M   A   N   I   A"
                End If

                If rstextInp.Text <> "" Then
                    lsbox.Text = rstextInp.Text
                Else
                    lsbox.Text = "C   O   L   L   A   G   E"
                    rsbox.Text = "M   A   N   I   A"
                End If

                ' These fixed sizes, 265 by 38 and 258 by 38, are applied after the label text has
                ' been written, whatever that text turned out to be.
                lsbox.Size = New Size(265, 38)
                rsbox.Size = New Size(258, 38)

                AccessCMdia.Image = My.Resources.Resources.Ph7

                ' CPlayer is shown before any list is filled, so it is already open while the
                ' scans below add to its lists and change its controls.
                CPlayer.Show()

                ' All eight ViewReprod options are checked before
                ' loadDifPlayersAndListsSizeSettings2 runs. The same call is made a second time at
                ' the very end, after the dock, size and visibility changes.
                CPlayer.ViewReprod1.CheckState = CheckState.Checked
                CPlayer.ViewReprod2.CheckState = CheckState.Checked
                CPlayer.ViewReprod3.CheckState = CheckState.Checked
                CPlayer.ViewReprod4.CheckState = CheckState.Checked
                CPlayer.ViewReprod5.CheckState = CheckState.Checked
                CPlayer.ViewReprod6.CheckState = CheckState.Checked
                CPlayer.ViewReprod7.CheckState = CheckState.Checked
                CPlayer.ViewReprod8.CheckState = CheckState.Checked
                CPlayer.loadDifPlayersAndListsSizeSettings2()

                ' List 1's selection index is stored in AutTimS1 before the list is cleared,
                ' because Clear resets SelectedIndex to -1. A list that has no selection stores
                ' -1.
                My.Settings.AutTimS1 = CPlayer.ChordsDJList1.SelectedIndex
                CPlayer.ChordsDJList1.Items.Clear()
                ' If FadeOutOpt or SelectionsTiming is checked, the load runs silently:
                ' progressload is never shown, and the per-file Else branches are skipped, so only
                ' the lists fill. The same test guards every Show and every progress update below.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                ' Each list and source has its own counter: list 1 uses js1/js15/js17, list 2
                ' js2/js5/js18, list 3 js3/js9/js19, list 4 js13/js14/js20, list 5 js4/js16/js21,
                ' list 6 js6/js7/js23, list 7 js8/js10/js24, list 8 js11/js12/js22. The order is
                ' Music, Desktop, then the fixed folder. The Desktop and fixed-folder counters are
                ' set one past the files already in the list before their scan.
                Dim js1 As Integer = 1
                Dim js2 As Integer = 1
                Dim js3 As Integer = 1
                Dim js4 As Integer = 1
                Dim js5 As Integer = 1
                Dim js6 As Integer = 1
                Dim js7 As Integer = 1
                Dim js8 As Integer = 1
                Dim js9 As Integer = 1
                Dim js10 As Integer = 1
                Dim js11 As Integer = 1
                Dim js12 As Integer = 1
                Dim js13 As Integer = 1
                Dim js14 As Integer = 1
                Dim js15 As Integer = 1
                Dim js16 As Integer = 1
                Dim js17 As Integer = 1
                Dim js18 As Integer = 1
                Dim js19 As Integer = 1
                Dim js20 As Integer = 1
                Dim js21 As Integer = 1
                Dim js22 As Integer = 1
                Dim js23 As Integer = 1
                Dim js24 As Integer = 1
               
                ' This Try has an empty Finally and no Catch. An exception from GetFiles or from
                ' the loop therefore passes to the outer Catch and ends the whole setup, including
                ' the seven lists that have not been filled yet.
                Try
                    ' GetFiles returns its whole collection before the loop starts, so the full
                    ' recursive walk of Music finishes before the first item is added. Any
                    ' matching file in any subfolder is included.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        My.Computer.FileSystem.SpecialDirectories.MyMusic,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ' Each item is the full path string that GetFiles returned, so the list
                        ' holds the paths themselves, not display names.
                        CPlayer.ChordsDJList1.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            ' The maximum is read again after each Add, so it grows by one per
                            ' file instead of being known before the scan.
                            Dim maxj1 As Integer
                            maxj1 = CPlayer.ChordsDJList1.Items.Count
                            ' Maximum is set before Value, because a Value above Maximum throws.
                            ' js1 always equals the new count, so Value lands exactly on Maximum:
                            ' after the third file both are 3.
                            progressload.ProgressBar1.Maximum = maxj1
                            progressload.ProgressBar1.Value = js1
                            Dim statusj1 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj1
                            progressload.EstadoContenido.Refresh()

                            ' The text pairs the running position with the count so far. After 12
                            ' Music files it reads "Adding / Añadiendo 12 of / de 12".
                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js1.ToString() + " of / de " + maxj1.ToString()
                            progressload.EstadoCorrida.Refresh()
                            ' The counter only feeds the progress display. The list itself is
                            ' never indexed by it.
                            js1 = js1 + 1
                        End If
                    Next
                Finally
                End Try
                ' The window is closed once the Music scan ends. The Desktop scan below has its
                ' own Show under the same silent-load test.
                progressload.Close()

              
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try
                    ' js15 is taken from the list count rather than from js1. This keeps it
                    ' correct in a silent load too, where js1 never advances past 1.
                    js15 = CPlayer.ChordsDJList1.Items.Count + 1
                    ' The Desktop is walked with all its subfolders, and its files are appended
                    ' after the Music files. Nothing checks for duplicates, so a file reachable
                    ' from both roots appears twice.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        My.Computer.FileSystem.SpecialDirectories.Desktop,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        CPlayer.ChordsDJList1.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj1 As Integer
                            maxj1 = CPlayer.ChordsDJList1.Items.Count
                            progressload.ProgressBar1.Maximum = maxj1
                            ' js15 starts one past the Music files already in the list, so with
                            ' 40 Music files the first Desktop file shows "Adding 41 of 41".
                            progressload.ProgressBar1.Value = js15
                            Dim statusj1 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj1
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js15.ToString() + " of / de " + maxj1.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js15 = js15 + 1
                        End If
                    Next
                Finally

                End Try


          
                ' Fixed folder searched after Music and Desktop for every list, only when it
                ' exists. Without it TCount, the selection and the player setup still follow.
                Dim anotherpath1 = "C:\CmMusic"

                ' No Close separates the Desktop and folder scans. When the load is not silent,
                ' this Show meets the window that the Desktop scan left open.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try
                    ' The existence check runs inside the Try. A missing C:\CmMusic simply skips
                    ' this scan without raising, and js17 keeps its start value of 1.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' As with js15, js17 starts one past everything Music and Desktop have already
                    ' added. With 40 plus 10 files, the first folder file shows "Adding 51 of 51".
                    js17 = CPlayer.ChordsDJList1.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        anotherpath1,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        CPlayer.ChordsDJList1.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj1 As Integer
                            maxj1 = CPlayer.ChordsDJList1.Items.Count
                            progressload.ProgressBar1.Maximum = maxj1
                            progressload.ProgressBar1.Value = js17
                            Dim statusj1 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj1
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js17.ToString() + " of / de " + maxj1.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js17 = js17 + 1
                        End If
                    Next
                    End If
                Finally

                End Try

                ' This closes the window after all three sources of list 1, before list 1's
                ' selection and count are set.
                progressload.Close()


                ' -1 means nothing is selected, and VB converts the string literals to numbers for
                ' the comparison. If no files were found, index 0 does not exist, so the list is
                ' left with no selection and the count below is still updated.
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList1.Items.Count > 0 Then
                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                End If

                ' The Integer count is converted implicitly to text. With no files found anywhere,
                ' the label reads 0.
                CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count




                ' List 2 repeats the Music, Desktop and folder scans from scratch instead of
                ' copying list 1. It matches list 1 only if the folders did not change between the
                ' two scans.
                CPlayer.ChordsDJList2.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        My.Computer.FileSystem.SpecialDirectories.MyMusic,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ' Files go into ChordsDJList2 in the same order as for list 1: Music
                        ' first, then the Desktop, then the fixed folder.
                        CPlayer.ChordsDJList2.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj2 As Integer = CPlayer.ChordsDJList2.Items.Count
                            progressload.ProgressBar1.Maximum = maxj2
                            ' js2 runs alongside list 2's count from 1, just as js1 did for list
                            ' 1, so here too Value always equals Maximum.
                            progressload.ProgressBar1.Value = js2
                            Dim statusj2 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj2
                            progressload.EstadoContenido.Refresh()


                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js2.ToString() + " of / de " + maxj2.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js2 = js2 + 1
                        End If
                    Next

                Finally

                End Try

                ' The window closes after list 2's Music scan. The Desktop scan's Show below
                ' reopens the display only when the load is not silent.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try

                    ' js5 restarts one past the Music files now in list 2. With 40 of them, the
                    ' Desktop count starts at 41.
                    js5 = CPlayer.ChordsDJList2.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        My.Computer.FileSystem.SpecialDirectories.Desktop,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList2.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj2 As Integer = CPlayer.ChordsDJList2.Items.Count
                            progressload.ProgressBar1.Maximum = maxj2
                            progressload.ProgressBar1.Value = js5
                            Dim statusj2 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj2
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js5.ToString() + " of / de " + maxj2.ToString()
                            progressload.EstadoCorrida.Refresh()

                            js5 = js5 + 1
                        End If

                    Next
                Finally

                End Try


                ' This Show follows the Desktop scan with no Close in between, so when not silent
                ' it acts on a window that is already open.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try

                    ' A missing fixed folder skips this scan, and list 2 then holds only the Music
                    ' and Desktop files.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' js18 continues the count of list 2 from the items that Music and Desktop
                    ' have added.
                    js18 = CPlayer.ChordsDJList2.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        anotherpath1,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList2.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj2 As Integer = CPlayer.ChordsDJList2.Items.Count
                            progressload.ProgressBar1.Maximum = maxj2
                            progressload.ProgressBar1.Value = js18
                            Dim statusj2 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj2
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js18.ToString() + " of / de " + maxj2.ToString()
                            progressload.EstadoCorrida.Refresh()

                            js18 = js18 + 1
                        End If

                    Next
                    End If
                Finally

                End Try


                ' The window closes once list 2's three scans are done.
                progressload.Close()

                ' The check is on list 2's own count, so an empty list 2 keeps SelectedIndex at -1
                ' and no out-of-range index is set.
                If CPlayer.ChordsDJList2.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList2.Items.Count > 0 Then
                    CPlayer.ChordsDJList2.SelectedIndex = "0"
                End If

                
                ' TCount2 shows the total over all three sources, for example 40 plus 10 plus 5 as
                ' 55.
                CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count





                ' List 3 starts empty and goes through the same three-scan sequence, with js3, js9
                ' and js19 as its counters.
                CPlayer.ChordsDJList3.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                                       My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                       FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList3.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj3 As Integer = CPlayer.ChordsDJList3.Items.Count
                            progressload.ProgressBar1.Maximum = maxj3
                            ' js3 equals list 3's count after each Add, so the bar always sits at
                            ' its current maximum.
                            progressload.ProgressBar1.Value = js3

                            Dim statusj3 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj3
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js3.ToString() + " of / de " + maxj3.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js3 = js3 + 1
                        End If
                    Next
                Finally

                End Try

                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    ' js9 starts one past list 3's Music files, which keeps the Desktop count
                    ' running on from them instead of restarting at 1.
                    js9 = CPlayer.ChordsDJList3.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                   My.Computer.FileSystem.SpecialDirectories.Desktop,
                   FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList3.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj3 As Integer = CPlayer.ChordsDJList3.Items.Count
                            progressload.ProgressBar1.Maximum = maxj3
                            progressload.ProgressBar1.Value = js9

                            Dim statusj3 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj3
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js9.ToString() + " of / de " + maxj3.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js9 = js9 + 1
                        End If
                    Next
                Finally
                End Try

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try
                    ' List 3's fixed-folder scan is skipped without an error when C:\CmMusic is
                    ' absent.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' js19 is taken from the full count after the Music and Desktop scans, so it
                    ' is one past both of them together.
                    js19 = CPlayer.ChordsDJList3.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        anotherpath1,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList3.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj3 As Integer = CPlayer.ChordsDJList3.Items.Count
                            progressload.ProgressBar1.Maximum = maxj3
                            progressload.ProgressBar1.Value = js19

                            Dim statusj3 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj3
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js19.ToString() + " of / de " + maxj3.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js19 = js19 + 1
                        End If
                    Next
                    End If
                Finally

                End Try

                ' The window closes after list 3's three scans and before its selection is set.
                progressload.Close()


                ' Only a list with no selection and at least one item is moved to index 0. A list
                ' that is already selected keeps its index.
                If CPlayer.ChordsDJList3.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList3.Items.Count > 0 Then
                    CPlayer.ChordsDJList3.SelectedIndex = "0"

                End If

                ' TCount3 gets list 3's total, including any files it picked up twice from
                ' overlapping roots.
                CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count










                
                ' List 4 begins here. Its counters are js13, js14 and js20, not js4, as laid out
                ' in the counter map above.
                CPlayer.ChordsDJList4.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                                       My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                       FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList4.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj4 As Integer = CPlayer.ChordsDJList4.Items.Count
                            progressload.ProgressBar1.Maximum = maxj4
                            ' js13 counts list 4's Music files from 1, in step with the list's
                            ' count, so the bar is always at its maximum.
                            progressload.ProgressBar1.Value = js13

                            Dim statusj4 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj4
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js13.ToString() + " of / de " + maxj4.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js13 = js13 + 1
                        End If
                    Next
                Finally

                End Try

                ' The window closes after list 4's Music scan. The following Show applies only
                ' when the load is not silent.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try

                    ' js14 restarts one past the Music files already in list 4, so with 30 of them
                    ' the first Desktop file shows "Adding 31 of 31".
                    js14 = CPlayer.ChordsDJList4.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                   My.Computer.FileSystem.SpecialDirectories.Desktop,
                   FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList4.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj4 As Integer = CPlayer.ChordsDJList4.Items.Count
                            progressload.ProgressBar1.Maximum = maxj4
                            progressload.ProgressBar1.Value = js14

                            Dim statusj4 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj4
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js14.ToString() + " of / de " + maxj4.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js14 = js14 + 1
                        End If
                    Next
                Finally

                End Try

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try
                    ' List 4 searches the fixed folder only if it exists. Otherwise js20 stays at
                    ' 1 and is never displayed.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' js20 starts one past all of list 4's Music and Desktop items.
                    js20 = CPlayer.ChordsDJList4.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        anotherpath1,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList4.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj4 As Integer = CPlayer.ChordsDJList4.Items.Count
                            progressload.ProgressBar1.Maximum = maxj4
                            progressload.ProgressBar1.Value = js20

                            Dim statusj4 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj4
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js20.ToString() + " of / de " + maxj4.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js20 = js20 + 1
                        End If
                    Next
                    End If
                Finally

                End Try

                ' The window closes once list 4's three scans are done.
                progressload.Close()

                ' Index 0 is set only when list 4 has at least one item and no selection.
                If CPlayer.ChordsDJList4.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList4.Items.Count > 0 Then
                    CPlayer.ChordsDJList4.SelectedIndex = "0"

                End If

                ' TCount4 is written even when list 4 is empty, in which case it reads 0.
                CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count



                ' List 5 is cleared and refilled with js4, js16 and js21 as its counters.
                CPlayer.ChordsDJList5.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                                       My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                       FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList5.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj5 As Integer = CPlayer.ChordsDJList5.Items.Count
                            progressload.ProgressBar1.Maximum = maxj5
                            ' js4 serves list 5's Music scan. It climbs in step with the list's
                            ' count, so Value always equals Maximum.
                            progressload.ProgressBar1.Value = js4

                            Dim statusj5 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj5
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js4.ToString() + " of / de " + maxj5.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js4 = js4 + 1
                        End If
                    Next
                Finally

                End Try

                ' The window closes after list 5's Music scan. The Desktop scan below shows it
                ' again only when the load is not silent.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    ' js16 starts one past list 5's Music files, so with 25 of them the first
                    ' Desktop file reads 26 of 26.
                    js16 = CPlayer.ChordsDJList5.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                   My.Computer.FileSystem.SpecialDirectories.Desktop,
                   FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList5.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj5 As Integer = CPlayer.ChordsDJList5.Items.Count
                            progressload.ProgressBar1.Maximum = maxj5
                            progressload.ProgressBar1.Value = js16

                            Dim statusj5 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj5
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js16.ToString() + " of / de " + maxj5.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js16 = js16 + 1
                        End If
                    Next
                Finally

                End Try


                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try

                    ' When C:\CmMusic is missing, list 5 keeps only its Music and Desktop files
                    ' and no exception is raised.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' js21 continues list 5's count from its Music and Desktop items.
                    js21 = CPlayer.ChordsDJList5.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        anotherpath1,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList5.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj5 As Integer = CPlayer.ChordsDJList5.Items.Count
                            progressload.ProgressBar1.Maximum = maxj5
                            progressload.ProgressBar1.Value = js21

                            Dim statusj5 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj5
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js21.ToString() + " of / de " + maxj5.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js21 = js21 + 1
                        End If
                    Next
                    End If
                Finally

                End Try

                ' The window closes after list 5's three scans.
                progressload.Close()

                ' An empty list 5 stays at -1, so no out-of-range index is set on it.
                If CPlayer.ChordsDJList5.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList5.Items.Count > 0 Then
                    CPlayer.ChordsDJList5.SelectedIndex = "0"

                End If


                ' TCount5 shows list 5's total over all three sources.
                CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count


                ' List 6 follows with js6, js7 and js23 as its counters.
                CPlayer.ChordsDJList6.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                                   My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                   FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList6.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else

                            Dim maxj6 As Integer = CPlayer.ChordsDJList6.Items.Count
                            progressload.ProgressBar1.Maximum = maxj6
                            ' js6 equals list 6's count after each Add, so the display reads n of
                            ' n throughout the Music scan.
                            progressload.ProgressBar1.Value = js6
                            Dim statusj6 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj6
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js6.ToString() + " of / de " + maxj6.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js6 = js6 + 1
                        End If
                    Next
                Finally

                End Try

                ' The window closes after list 6's Music scan and before its Desktop scan.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    ' js7 is set from list 6's count, so the Desktop numbering follows on from the
                    ' Music files even after a silent scan.
                    js7 = CPlayer.ChordsDJList6.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                   My.Computer.FileSystem.SpecialDirectories.Desktop,
                   FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList6.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else

                            Dim maxj6 As Integer = CPlayer.ChordsDJList6.Items.Count
                            progressload.ProgressBar1.Maximum = maxj6
                            progressload.ProgressBar1.Value = js7
                            Dim statusj6 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj6
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js7.ToString() + " of / de " + maxj6.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js7 = js7 + 1
                        End If
                    Next
                Finally

                End Try

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    ' The fixed folder is checked again for list 6, so a folder created or removed
                    ' during the earlier scans changes what this list gets.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' js23 starts one past list 6's Music and Desktop items.
                    js23 = CPlayer.ChordsDJList6.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        anotherpath1,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList6.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj6 As Integer = CPlayer.ChordsDJList6.Items.Count
                            progressload.ProgressBar1.Maximum = maxj6
                            progressload.ProgressBar1.Value = js23
                            Dim statusj6 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj6
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js23.ToString() + " of / de " + maxj6.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js23 = js23 + 1
                        End If
                    Next
                    End If
                Finally

                End Try

                ' The window closes once list 6's three scans are done.
                progressload.Close()

                ' List 6 gets index 0 only if it has items and no selection.
                If CPlayer.ChordsDJList6.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList6.Items.Count > 0 Then
                    CPlayer.ChordsDJList6.SelectedIndex = "0"

                End If

                ' TCount6 shows list 6's total, for example 0 when none of the three roots held a
                ' matching file.
                CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count


                ' List 7 is cleared and refilled, with js8, js10 and js24 as its counters.
                CPlayer.ChordsDJList7.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                               My.Computer.FileSystem.SpecialDirectories.MyMusic,
                               FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList7.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else

                            Dim maxj7 As Integer = CPlayer.ChordsDJList7.Items.Count
                            progressload.ProgressBar1.Maximum = maxj7
                            ' js8 counts list 7's Music files from 1, in step with the list's
                            ' count.
                            progressload.ProgressBar1.Value = js8
                            Dim statusj7 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj7
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js8.ToString() + " of / de " + maxj7.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js8 = js8 + 1
                        End If
                    Next
                Finally
                End Try

                ' The window closes after list 7's Music scan.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try

                    ' js10 starts one past list 7's Music files, so the Desktop numbering follows
                    ' on from them.
                    js10 = CPlayer.ChordsDJList7.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.Desktop,
                FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList7.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else

                            Dim maxj7 As Integer = CPlayer.ChordsDJList7.Items.Count
                            progressload.ProgressBar1.Maximum = maxj7
                            progressload.ProgressBar1.Value = js10
                            Dim statusj7 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj7
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js10.ToString() + " of / de " + maxj7.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js10 = js10 + 1
                        End If
                    Next
                Finally

                End Try


                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try

                    ' List 7's folder scan runs only when C:\CmMusic exists. Otherwise js24 stays
                    ' unused at 1.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' js24 starts one past list 7's Music and Desktop items together.
                    js24 = CPlayer.ChordsDJList7.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        anotherpath1,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList7.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else

                            Dim maxj7 As Integer = CPlayer.ChordsDJList7.Items.Count
                            progressload.ProgressBar1.Maximum = maxj7
                            progressload.ProgressBar1.Value = js24
                            Dim statusj7 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj7
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js24.ToString() + " of / de " + maxj7.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js24 = js24 + 1
                        End If
                    Next
                    End If
                Finally

                End Try

                ' The window closes after list 7's three scans.
                progressload.Close()

                ' An empty list 7 keeps SelectedIndex at -1; a non-empty one with no selection
                ' moves to the first item.
                If CPlayer.ChordsDJList7.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList7.Items.Count > 0 Then
                    CPlayer.ChordsDJList7.SelectedIndex = "0"

                End If

                ' TCount7 shows list 7's total over all three sources.
                CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count


                ' List 8 is the last list filled, with js11, js12 and js22 as its counters.
                CPlayer.ChordsDJList8.Items.Clear()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList8.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj8 As Integer = CPlayer.ChordsDJList8.Items.Count
                            progressload.ProgressBar1.Maximum = maxj8
                            ' js11 counts list 8's Music files from 1, so Value matches the
                            ' growing Maximum after each Add.
                            progressload.ProgressBar1.Value = js11
                            Dim statusj8 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj8
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js11.ToString() + " of / de " + maxj8.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js11 = js11 + 1
                        End If
                    Next
                Finally

                End Try

                ' The window closes after list 8's Music scan.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If

                Try

                    ' js12 starts one past list 8's Music files, continuing the numbering across
                    ' the Desktop scan.
                    js12 = CPlayer.ChordsDJList8.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
               My.Computer.FileSystem.SpecialDirectories.Desktop,
               FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList8.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj8 As Integer = CPlayer.ChordsDJList8.Items.Count
                            progressload.ProgressBar1.Maximum = maxj8
                            progressload.ProgressBar1.Value = js12
                            Dim statusj8 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj8
                            progressload.EstadoContenido.Refresh()

                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js12.ToString() + " of / de " + maxj8.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js12 = js12 + 1

                        End If
                    Next
                Finally
                End Try

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                Else
                    progressload.Show()
                End If


                Try

                    ' List 8's folder scan is skipped without an error when C:\CmMusic does not
                    ' exist.
                    If My.Computer.FileSystem.DirectoryExists(anotherpath1) Then
                    ' js22 starts one past list 8's Music and Desktop items.
                    js22 = CPlayer.ChordsDJList8.Items.Count + 1
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                anotherpath1,
                FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        CPlayer.ChordsDJList8.Items.Add(foundFile)

                        If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then

                        Else
                            Dim maxj8 As Integer = CPlayer.ChordsDJList8.Items.Count
                            progressload.ProgressBar1.Maximum = maxj8
                            progressload.ProgressBar1.Value = js22

                            Dim statusj8 As [String] = foundFile

                            progressload.EstadoContenido.Text = statusj8
                            progressload.EstadoContenido.Refresh()


                            progressload.EstadoCorrida.Text = "Adding / Añadiendo " + js22.ToString() + " of / de " + maxj8.ToString()
                            progressload.EstadoCorrida.Refresh()
                            js22 = js22 + 1

                        End If
                    Next
                    End If
                Finally
                End Try

                ' The window closes after the last of the 24 scans, since each of the eight lists
                ' walked the same three roots.
                progressload.Close()


                ' List 8 gets index 0 only if it has items and no selection.
                If CPlayer.ChordsDJList8.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList8.Items.Count > 0 Then
                    CPlayer.ChordsDJList8.SelectedIndex = "0"

                End If

                ' TCount8 shows list 8's total over all three sources.
                CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count


                ' This Close comes after list 8's own Close. progressload is not used again below.
                progressload.Close()

                ' All eight DjPicbox images are hidden before the players and lists are made
                ' visible.
                CPlayer.DjPicbox1.Visible = False
                CPlayer.DjPicbox2.Visible = False
                CPlayer.DjPicbox3.Visible = False
                CPlayer.DjPicbox4.Visible = False
                CPlayer.DjPicbox5.Visible = False
                CPlayer.DjPicbox6.Visible = False
                CPlayer.DjPicbox7.Visible = False
                CPlayer.DjPicbox8.Visible = False

                ' playselec1 is hidden before player1 runs. That makes the playselec1 test below
                ' always true, so group 1 always gets Groupdown hidden, Timer50 enabled and
                ' GroupUp shown.
                CPlayer.playselec1.Visible = False
                CPlayer.Pause1.Visible = True
                ' Only player 1 is started here. Players 2 to 8 get their lists, sizes and
                ' visibility, but no start call.
                CPlayer.player1()

                CPlayer.cmplayer1.Visible = True
                ' Unpause on Menu is enabled, although all the mode buttons stay disabled.
                Unpause.Enabled = True
                CPlayer.SwitchContrlsFkeys2.CheckState = CheckState.Checked
                ' Timer33 is started only after player1 has been called and SwitchContrlsFkeys2
                ' checked, so its first tick sees both already set.
                CPlayer.Timer33.Start()


                
                ' Volume sliders 2 to 8 are set to 100, and TrackBar1 is left as it was. Setting a
                ' TrackBar Value outside its Minimum to Maximum range throws, which would end the
                ' setup through the outer Catch.
                CPlayer.TrackBar2.Value = 100
                CPlayer.TrackBar3.Value = 100
                CPlayer.TrackBar4.Value = 100
                CPlayer.TrackBar5.Value = 100
                CPlayer.TrackBar6.Value = 100
                CPlayer.TrackBar7.Value = 100
                CPlayer.TrackBar8.Value = 100

                ' Docked at the bottom, list 1's width follows its container, so only the 236
                ' height below takes effect for it. Lists 2 to 8 are undocked, so the full 807 by
                ' 236 applies to them.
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


                ' cmplayer1 was already made visible after player1. Here all eight players are
                ' shown together.
                CPlayer.cmplayer1.Visible = True
                CPlayer.cmplayer2.Visible = True
                CPlayer.cmplayer3.Visible = True
                CPlayer.cmplayer4.Visible = True
                CPlayer.cmplayer5.Visible = True
                CPlayer.cmplayer6.Visible = True
                CPlayer.cmplayer7.Visible = True
                CPlayer.cmplayer8.Visible = True


                ' The top selector controls get fixed sizes for this mode before CPlayer is
                ' restored to a normal window.
                CPlayer.PicturesMainSel.Size = New Size(75, 25)
                CPlayer.ConfigMainSel.Size = New Size(98, 25)
                CPlayer.PlayersMainSel.Size = New Size(290, 25)
                CPlayer.MiscMainSel.Size = New Size(98, 25)
                CPlayer.HelpMainSel.Size = New Size(82, 25)
                ' CPlayer leaves the minimized or maximized state only after every list and
                ' control above has been set.
                CPlayer.WindowState = FormWindowState.Normal

                If CPlayer.playselec1.Visible = False Then
                    CPlayer.Groupdown.Visible = False
                    CPlayer.Timer50.Enabled = True
                    CPlayer.GroupUp.Visible = True
                End If

                ' Groups 2 to 8 change only if their playselec control is already hidden from
                ' earlier use. A visible one leaves its Groupdown, timer and GroupUp as they were.
                If CPlayer.playselec2.Visible = False Then
                    CPlayer.Groupdown2.Visible = False
                    CPlayer.Timer52.Enabled = True
                    CPlayer.GroupUp2.Visible = True
                End If

                ' The pattern repeats with the timers numbered in steps of two: group 3 uses
                ' Timer54, and groups 4 to 8 use Timer56 to Timer64.
                If CPlayer.playselec3.Visible = False Then
                    CPlayer.Groupdown3.Visible = False
                    CPlayer.Timer54.Enabled = True
                    CPlayer.GroupUp3.Visible = True
                End If

                If CPlayer.playselec4.Visible = False Then
                    CPlayer.Groupdown4.Visible = False
                    CPlayer.Timer56.Enabled = True
                    CPlayer.GroupUp4.Visible = True
                End If

                If CPlayer.playselec5.Visible = False Then
                    CPlayer.Groupdown5.Visible = False
                    CPlayer.Timer58.Enabled = True
                    CPlayer.GroupUp5.Visible = True
                End If

                If CPlayer.playselec6.Visible = False Then
                    CPlayer.Groupdown6.Visible = False
                    CPlayer.Timer60.Enabled = True
                    CPlayer.GroupUp6.Visible = True
                End If

                If CPlayer.playselec7.Visible = False Then
                    CPlayer.Groupdown7.Visible = False
                    CPlayer.Timer62.Enabled = True
                    CPlayer.GroupUp7.Visible = True
                End If

                ' Group 8 uses Timer64, the last of the even-numbered timers enabled in this
                ' block.
                If CPlayer.playselec8.Visible = False Then
                    CPlayer.Groupdown8.Visible = False
                    CPlayer.Timer64.Enabled = True
                    CPlayer.GroupUp8.Visible = True
                End If

                ' randomplayers is checked before the final layout call, so that call runs with it
                ' already set.
                CPlayer.randomplayers.CheckState = CheckState.Checked
                ' This is the second call to the same method, made after the docks, sizes,
                ' visibility and group panels above have all changed.
                CPlayer.loadDifPlayersAndListsSizeSettings2()
                ' Menu's opacity, lowered by the fade, is restored here. This step runs even when
                ' the fade was skipped, and it does not undo the minimize.
                Me.Opacity = 100

            End If

        Catch

        End Try
    End Sub

End Class

' Fills the eight DJ lists of the player form and starts it when the eight-player button on the
' menu is clicked and the user confirms. The handler may first fade and minimize the menu, and it
' disables the mode buttons. It then clears each list in turn and appends every matching media
' file found recursively under the user's music folder, the desktop and, when it exists,
' C:\CmMusic. A progress window is shown and updated for each file only when both FadeOutOpt and
' SelectionsTiming are unchecked. Once the lists are full it selects the first entry of each
' non-empty list, writes the counts, starts the first player, and sizes and reveals the player
' controls. Option Compare Text makes string comparisons in this file ignore case, and all of them
' here are against an empty literal.
Option Compare Text

Imports System.Drawing
Imports System.Security
Imports System.IO
Imports WMPLib
Imports System.Threading
Imports System.Security.Permissions

Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything runs on the UI thread, so the menu and player forms handle no input while the
    ''' scans run. The Refresh calls are what keep the fading menu, the progress labels and the bar
    ''' repainting between files. This handler never enables the disabled mode buttons again,
    ''' whether it ends normally or through the Catch.
    ''' </summary>
    Private Sub eightplayers1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eightplayers1.Click
        ' The Try spans the whole handler and its Catch is empty, so no error is shown. Whatever
        ' finished before a failure stays done: cleared or half-filled lists, a visible progress
        ' window, a faded menu. A list that was not reached yet keeps the items it held before the
        ' click.
        Try
            ' Every step below runs only for Yes, and No returns with nothing changed. The English
            ' and Spanish paragraphs of the prompt are joined with pairs of vbCr, so each one is
            ' set apart by a blank line.
            If MessageBox.Show("This may take several minutes depending on the files you load." _
                               + vbCr + vbCr + "Would you like to Continue?" _
                               + vbCr + vbCr + "Esto podría tardar unos minutos dependiendo de los archivos a cargar." _
                               + vbCr + vbCr + "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                               Windows.Forms.DialogResult.Yes Then

                ' The fade, the minimize and the load screen are skipped when the LoadScreen
                ' setting holds a value. The scanning and player setup that follow run either way.
                If My.Settings.LoadScreen = Nothing Then

                    Dim aaa As Integer

                    ' Nine steps from 90 down to 10 set Opacity to 0.9, 0.8 and so on down to 0.1.
                    ' At 50 ms each, the fade takes about 450 ms plus repaint time. The loop stops
                    ' at 0.1, and the form is then minimized rather than made fully transparent.
                    For aaa = 90 To 10 Step -10

                        Me.Opacity = aaa / 100

                        ' Refresh forces a repaint before the sleep, because Thread.Sleep on the
                        ' UI thread stops normal painting for those 50 ms, and without it the
                        ' opacity steps would not show.
                        Me.Refresh()
                        Thread.Sleep(50)
                    Next

                    ' The menu stays minimized. At the end only its Opacity is put back; its
                    ' window state is never restored here.
                    Me.WindowState = FormWindowState.Minimized

                    LoadScreen.Show()

                End If

                ' All eight mode buttons are turned off before the long scans begin, this one
                ' included. Nothing later in the handler turns any of them back on.
                DJWizard.Enabled = False
                oneplayer.Enabled = False
                twoplayers1.Enabled = False
                twoplayers2.Enabled = False
                eightplayers1.Enabled = False
                eightplayers2.Enabled = False
                eightplayers3.Enabled = False
                eightplayers4.Enabled = False

                ' Timer2 follows the SelectionsTiming check box. It is started when the box is
                ' checked and stopped when it is clear, so a timer left running from before is
                ' halted.
                If SelectionsTiming.CheckState = CheckState.Checked Then

                    Timer2.Start()

                Else

                    Timer2.Stop()

                End If

                ' The two text-box blocks run in order, and the second can overwrite the first.
                ' lsTextInp fills rsbox, rstextInp fills lsbox, and either input being empty
                ' resets both boxes to the default captions. For example, with lsTextInp set and
                ' rstextInp empty, rsbox first takes lsTextInp's text, and then the second block
                ' puts MANIA back. So both boxes show typed text only when both inputs have text.
                If lsTextInp.Text <> "" Then

                    rsbox.Text = lsTextInp.Text

                Else

                    lsbox.Text = ("C   O   L   L   A   G   E")

                    rsbox.Text = ("M   A   N   I   A")

                End If

                If rstextInp.Text <> "" Then

                    lsbox.Text = rstextInp.Text

                Else

                    lsbox.Text = ("C   O   L   L   A   G   E")


                    rsbox.Text = ("M   A   N   I   A")

                End If

                lsbox.Size = New Size(265, 38)
                rsbox.Size = New Size(258, 38)

                AccessCMdia.Image = My.Resources.Ph7

                ' The player form is shown before any list is filled. All eight ViewReprod options
                ' are checked before loadDifPlayersAndListsSizeSettings2 runs. That method is
                ' called a second time near the end, after randomplayers is checked and the lists
                ' are docked and sized.
                CPlayer.Show()
                CPlayer.ViewReprod1.CheckState = (CheckState.Checked)
                CPlayer.ViewReprod2.CheckState = (CheckState.Checked)
                CPlayer.ViewReprod3.CheckState = (CheckState.Checked)
                CPlayer.ViewReprod4.CheckState = (CheckState.Checked)
                CPlayer.ViewReprod5.CheckState = (CheckState.Checked)
                CPlayer.ViewReprod6.CheckState = (CheckState.Checked)
                CPlayer.ViewReprod7.CheckState = (CheckState.Checked)
                CPlayer.ViewReprod8.CheckState = (CheckState.Checked)
                CPlayer.loadDifPlayersAndListsSizeSettings2()

                ' List 1's current selection is saved to AutTimS1 before Clear, because clearing
                ' the items resets SelectedIndex to -1. If nothing was selected, -1 is saved. No
                ' other list has its selection saved.
                My.Settings.AutTimS1 = CPlayer.ChordsDJList1.SelectedIndex()

                CPlayer.ChordsDJList1.Items.Clear()

                ' The progress window shows only when both FadeOutOpt and SelectionsTiming are
                ' unchecked. The same test, with an empty Then branch, guards every Show and every
                ' per-file update below. Or evaluates both sides, which only read check states.
                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If


                ' contador holds the item count of the list being filled, read again after each
                ' Add and reused by all 24 scans as the progress total. contad holds the extra
                ' folder path once it is set below.
                Dim contad As String
                Dim contador As Integer
                ' There is one counter per scan, 24 in all. Each starts at 1, and a list's desktop
                ' and C:\CmMusic scans set theirs one past the files already in the list, so the
                ' count goes on from the earlier scans. List 1 uses progre, progre2 and progre15.
                ' List 2 uses progre3, progre4 and progre16. List 3 uses progre5, progre6 and
                ' progre17. List 4 uses progre7, progre8 and progre18. List 5 uses progre9,
                ' progre24 and progre19. List 6 uses progre10, progre11 and progre20. List 7 uses
                ' progre12, progre13 and progre21. List 8 uses progre14, progre22 and progre23.
                ' Reusing one of them across scans would start that scan's label at the wrong
                ' number.
                Dim progre As Integer = 1
                Dim progre2 As Integer = 1
                Dim progre3 As Integer = 1
                Dim progre4 As Integer = 1
                Dim progre5 As Integer = 1
                Dim progre6 As Integer = 1
                Dim progre7 As Integer = 1
                Dim progre8 As Integer = 1
                Dim progre9 As Integer = 1
                Dim progre10 As Integer = 1
                Dim progre11 As Integer = 1
                Dim progre12 As Integer = 1
                Dim progre13 As Integer = 1
                Dim progre14 As Integer = 1
                Dim progre15 As Integer = 1
                Dim progre16 As Integer = 1
                Dim progre17 As Integer = 1
                Dim progre18 As Integer = 1
                Dim progre19 As Integer = 1
                Dim progre20 As Integer = 1
                Dim progre21 As Integer = 1
                Dim progre22 As Integer = 1
                Dim progre23 As Integer = 1
                Dim progre24 As Integer = 1

                ' This is the music-folder scan for list 1. GetFiles walks every subfolder and
                ' returns the full paths that match any of the eight patterns, and each path is
                ' added in the order returned. The whole search finishes before the loop starts,
                ' so a large folder pauses here before the first file appears.
                For Each foundfile1 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList1.Items.Add(foundfile1)

                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else

                        ' Count is read after the Add, so contador includes the file just added.
                        ' On the first file it is 1, matching progre.
                        contador = CPlayer.ChordsDJList1.Items.Count

                        ' Maximum is set before Value so Value never exceeds Maximum, which would
                        ' throw. In the music-folder scan the list was just cleared, so after the
                        ' 40th file both are 40 and the bar stays full. Each later scan of the
                        ' same list starts its counter one past the files already in it, so with
                        ' 120 music files the first desktop file gives Maximum 121 and Value 121.
                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre

                        Dim contador8 = foundfile1
                        ' The label shows the full path of the file just added. Refresh repaints
                        ' it at once, because the UI thread stays busy in this loop and would not
                        ' repaint on its own.
                        progressload.EstadoContenido.Text = contador8
                        progressload.EstadoContenido.Refresh()

                        ' With 40 music files the label reads "Adding / Añadiendo 1 of / de 1" on
                        ' the first file and "40 of / de 40" on the last. The total grows with
                        ' each file, because the final count is not known in advance.
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre = progre + 1
                    End If

                Next

                ' The window is closed after the music scan and shown again for the desktop scan.
                ' When either option is checked and the window was never shown, Close is still
                ' called.
                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If
                ' This value is taken after the music scan finishes. If the music folder had no
                ' matches, progre2 is 1 and the bar counts the desktop files from the first.
                progre2 = CPlayer.ChordsDJList1.Items.Count + 1
                ' The desktop scan for list 1 is appended after the music files without clearing.
                ' A path found in more than one source is added again, because nothing checks the
                ' list for entries it already holds.
                For Each foundfile4 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList1.Items.Add(foundfile4)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList1.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        ' The list already holds the music-folder files, and progre2 went on from
                        ' them, so with 120 music files and 30 desktop files the bar ends at 150
                        ' of 150.
                        progressload.ProgressBar1.Value = progre2

                        Dim contador11 = foundfile4
                        progressload.EstadoContenido.Text = contador11
                        progressload.EstadoContenido.Refresh()

                        ' The value and the total match on every desktop file as well, because
                        ' progre2 and the count each grow by one per file.
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre2 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre2 = progre2 + 1
                    End If
                Next

                ' The window is shown again before the C:\CmMusic check even though the desktop
                ' scan did not close it. Calling Show on a visible form leaves it open.
                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' This same fixed path is the third source for all eight lists.
                contad = "C:\CmMusic"

                ' C:\CmMusic is searched only when it exists. A subfolder that cannot be read
                ' still makes GetFiles throw, and the empty Catch then ends the whole handler, so
                ' list 1 keeps only the music and desktop files and no player is started. The menu
                ' also stays minimized and faded.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                ' With 120 music files and 30 desktop files, progre15 starts at 151. Ten files in
                ' this folder then take the bar to 160 of 160.
                progre15 = CPlayer.ChordsDJList1.Items.Count + 1
                For Each foundfile5 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList1.Items.Add(foundfile5)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList1.Items.Count
                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre15

                        Dim contador16 = foundfile5
                        progressload.EstadoContenido.Text = contador16
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre15 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre15 = progre15 + 1
                    End If

                Next
                End If

                ' This Close runs whether or not C:\CmMusic exists. When the folder is missing, it
                ' closes the window that was shown just before the check.
                progressload.Close()

                If _
                CPlayer.ChordsDJList1.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList1.Items.Count > 0 Then
                    ' The string literals are converted to numbers here, so this compares against
                    ' -1 and selects index 0. An empty list is left with no selection, and its
                    ' count and lists 2 to 8 still follow.
                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                End If

                ' The integer count is turned into its decimal text by implicit conversion. TCount
                ' shows the total from all three sources, which is 160 in the example above.
                CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count()

                ' List 2 repeats list 1's three scans with its own counters. Every list reads the
                ' same three sources in the same order, so the lists end up holding the same paths
                ' unless files change on disk between scans.
                CPlayer.ChordsDJList2.Items.Clear()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' progre3 is still 1 and list 2 was just cleared, so the value and the total match
                ' on each file here, just as in list 1's music scan.
                For Each foundfile6 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    CPlayer.ChordsDJList2.Items.Add(foundfile6)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList2.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre3

                        Dim contador6 = foundfile6
                        progressload.EstadoContenido.Text = contador6
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre3 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre3 = progre3 + 1
                    End If


                Next

                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' As with progre2, this is taken after list 2's music scan. An empty music folder
                ' makes this counter start at 1.
                progre4 = CPlayer.ChordsDJList2.Items.Count + 1
                For Each foundfile7 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    CPlayer.ChordsDJList2.Items.Add(foundfile7)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList2.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre4

                        Dim contador7 = foundfile7
                        progressload.EstadoContenido.Text = contador7
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre4 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre4 = progre4 + 1
                    End If
                Next

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' Each list repeats the DirectoryExists check instead of relying on one earlier
                ' test. If C:\CmMusic appears or disappears while earlier lists load, later lists
                ' pick up the change and the earlier ones do not.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                progre16 = CPlayer.ChordsDJList2.Items.Count + 1
                For Each foundfile8 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList2.Items.Add(foundfile8)

                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList2.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre16

                        Dim contador17 = foundfile8
                        progressload.EstadoContenido.Text = contador17
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre16 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre16 = progre16 + 1
                    End If
                Next
                End If

                progressload.Close()

                ' Clear above left SelectedIndex at -1, so a non-empty list 2 always gets its
                ' first entry selected here.
                If CPlayer.ChordsDJList2.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList2.Items.Count > 0 Then
                    CPlayer.ChordsDJList2.SelectedIndex = "0"
                End If

                ' This is list 2's total across all three sources, set after its selection.
                CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count()

                ' List 3 goes through the same clear, three scans, select and count steps, using
                ' progre5, progre6 and progre17.
                CPlayer.ChordsDJList3.Items.Clear()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' For example, with no music files, 5 desktop files and no C:\CmMusic folder, list
                ' 3 ends with 5 entries. progre6 then runs from 1 to 5, and TCount3 shows 5.
                For Each foundfile9 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList3.Items.Add(foundfile9)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList3.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre5

                        Dim contador9 = foundfile9
                        progressload.EstadoContenido.Text = contador9
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre5 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre5 = progre5 + 1
                    End If

                Next

                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' progre6 is fixed here from list 3's own count, not from list 1 or 2, so each
                ' list's desktop numbering starts from its own music total.
                progre6 = CPlayer.ChordsDJList3.Items.Count + 1
                For Each foundfile10 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList3.Items.Add(foundfile10)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList3.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre6

                        Dim contador10 = foundfile10
                        progressload.EstadoContenido.Text = contador10
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre6 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre6 = progre6 + 1
                    End If
                Next

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' When the folder is missing, progre17 keeps its starting value of 1 and nothing
                ' reads it.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                progre17 = CPlayer.ChordsDJList3.Items.Count + 1
                For Each foundfile11 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList3.Items.Add(foundfile11)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList3.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre17

                        Dim contador18 = foundfile11
                        progressload.EstadoContenido.Text = contador18
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre17 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre17 = progre17 + 1
                    End If
                Next
                End If

                progressload.Close()

                If CPlayer.ChordsDJList3.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList3.Items.Count > 0 Then
                    CPlayer.ChordsDJList3.SelectedIndex = "0"
                End If

                ' TCount3 is written after the selection step, even when the list is empty and
                ' shows 0.
                CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count()

                ' List 4 follows the same pattern with progre7, progre8 and progre18, and it is
                ' cleared here just before its music scan.
                CPlayer.ChordsDJList4.Items.Clear()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                For Each foundfile12 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList4.Items.Add(foundfile12)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList4.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre7

                        Dim contador19 = foundfile12
                        progressload.EstadoContenido.Text = contador19
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre7 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre7 = progre7 + 1
                    End If

                Next

                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' This value is one past list 4's music files, so with 120 of them its desktop
                ' numbering starts at 121.
                progre8 = CPlayer.ChordsDJList4.Items.Count + 1
                For Each foundfile13 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList4.Items.Add(foundfile13)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList4.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre8

                        Dim contador20 = foundfile13
                        progressload.EstadoContenido.Text = contador20
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre8 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre8 = progre8 + 1
                    End If
                Next

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' This is the fourth separate existence check of the same path. Each check decides
                ' only the list it guards.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                progre18 = CPlayer.ChordsDJList4.Items.Count + 1
                For Each foundfile14 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList4.Items.Add(foundfile14)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList4.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre18

                        Dim contador21 = foundfile14
                        progressload.EstadoContenido.Text = contador21
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre18 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre18 = progre18 + 1
                    End If
                Next
                End If

                progressload.Close()

                ' List 4 was cleared above, so its SelectedIndex is -1 here whenever it has items,
                ' and index 0 is chosen.
                If CPlayer.ChordsDJList4.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList4.Items.Count > 0 Then
                    CPlayer.ChordsDJList4.SelectedIndex = "0"
                End If

                ' TCount4 receives list 4's total in the same way as the earlier counts.
                CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count()

                ' List 5 is cleared and filled the same way. Its desktop counter is progre24, not
                ' the next number in order; progre10 belongs to list 6, and progre19 serves list
                ' 5's C:\CmMusic scan.
                CPlayer.ChordsDJList5.Items.Clear()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                For Each foundfile15 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList5.Items.Add(foundfile15)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList5.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre9

                        Dim contador13 = foundfile15
                        progressload.EstadoContenido.Text = contador13
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre9 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre9 = progre9 + 1
                    End If


                Next

                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If
                ' progre24 starts one past list 5's music files, and like the others it is set
                ' whether or not the progress window shows.
                progre24 = CPlayer.ChordsDJList5.Items.Count + 1
                For Each foundfile16 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList5.Items.Add(foundfile16)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList5.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre24

                        Dim contador4 = foundfile16
                        progressload.EstadoContenido.Text = contador4
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre24 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre24 = progre24 + 1
                    End If

                Next

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' progre19 is recalculated from list 5's count after its desktop scan, so the
                ' C:\CmMusic files are numbered after both earlier sources.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                progre19 = CPlayer.ChordsDJList5.Items.Count + 1
                For Each foundfile17 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList5.Items.Add(foundfile17)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList5.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre19

                        Dim contador22 = foundfile17
                        progressload.EstadoContenido.Text = contador22
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre19 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre19 = progre19 + 1
                    End If
                Next
                End If

                progressload.Close()

                If CPlayer.ChordsDJList5.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList5.Items.Count > 0 Then
                    CPlayer.ChordsDJList5.SelectedIndex = "0"
                End If

                ' This is list 5's total across its three sources.
                CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count()

                ' List 6 uses progre10 for its music scan, progre11 for the desktop and progre20
                ' for C:\CmMusic.
                CPlayer.ChordsDJList6.Items.Clear()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                For Each foundfile18 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList6.Items.Add(foundfile18)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList6.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre10

                        Dim contador1 = foundfile18
                        progressload.EstadoContenido.Text = contador1
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre10 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre10 = progre10 + 1
                    End If


                Next

                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If
                ' progre11 continues on from list 6's music count. With 120 music files, its first
                ' desktop file shows as 121.
                progre11 = CPlayer.ChordsDJList6.Items.Count + 1
                For Each foundfile19 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    CPlayer.ChordsDJList6.Items.Add(foundfile19)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList6.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre11

                        Dim contador2 = foundfile19
                        progressload.EstadoContenido.Text = contador2
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre11 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre11 = progre11 + 1
                    End If

                Next

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' The folder check for list 6 also guards the setting of progre20.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                progre20 = CPlayer.ChordsDJList6.Items.Count + 1
                For Each foundfile20 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList6.Items.Add(foundfile20)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList6.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre20

                        Dim contador23 = foundfile20
                        progressload.EstadoContenido.Text = contador23
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre20 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre20 = progre20 + 1
                    End If
                Next
                End If

                progressload.Close()

                If CPlayer.ChordsDJList6.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList6.Items.Count > 0 Then
                    CPlayer.ChordsDJList6.SelectedIndex = "0"
                End If

                ' This is list 6's total across its three sources.
                CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count()

                ' List 7 uses progre12, progre13 and progre21, and is cleared just before its
                ' scans.
                CPlayer.ChordsDJList7.Items.Clear()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                For Each foundfile21 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList7.Items.Add(foundfile21)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList7.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre12

                        Dim contador3 = foundfile21
                        progressload.EstadoContenido.Text = contador3
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre12 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre12 = progre12 + 1
                    End If


                Next

                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If
                ' progre13 is taken from list 7's count after its music scan completes.
                progre13 = CPlayer.ChordsDJList7.Items.Count + 1
                For Each foundfile22 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    CPlayer.ChordsDJList7.Items.Add(foundfile22)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList7.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre13

                        ' contador4 here is a local declared inside this loop body. List 5's
                        ' desktop loop declares its own contador4, and a Dim inside a For Each is
                        ' scoped to that loop, so the two do not clash.
                        Dim contador4 = foundfile22
                        progressload.EstadoContenido.Text = contador4
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre13 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre13 = progre13 + 1
                    End If

                Next

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' progre21 is only set when the folder exists, and only read inside that same
                ' block.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                progre21 = CPlayer.ChordsDJList7.Items.Count + 1
                For Each foundfile23 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList7.Items.Add(foundfile23)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList7.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre21

                        Dim contador24 = foundfile23
                        progressload.EstadoContenido.Text = contador24
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre21 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre21 = progre21 + 1
                    End If
                Next
                End If

                progressload.Close()

                If CPlayer.ChordsDJList7.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList7.Items.Count > 0 Then
                    CPlayer.ChordsDJList7.SelectedIndex = "0"
                End If

                ' This is list 7's total across its three sources.
                CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count()

                ' List 8 is the last one filled. It uses progre14 for music, progre22 for the
                ' desktop and progre23 for C:\CmMusic.
                CPlayer.ChordsDJList8.Items.Clear()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                For Each foundfile24 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList8.Items.Add(foundfile24)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList8.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre14

                        Dim contador5 = foundfile24
                        progressload.EstadoContenido.Text = contador5
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre14 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre14 = progre14 + 1
                    End If


                Next

                progressload.Close()

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If
                ' progre22 is one past list 8's music files, so it continues list 8's own
                ' numbering.
                progre22 = CPlayer.ChordsDJList8.Items.Count + 1
                For Each foundfile25 As String In My.Computer.FileSystem.GetFiles _
                   (My.Computer.FileSystem.SpecialDirectories.Desktop, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")


                    CPlayer.ChordsDJList8.Items.Add(foundfile25)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList8.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre22

                        ' contador4a and contador5a below are locals scoped to their own loop
                        ' bodies and hold only the path of the file just added.
                        Dim contador4a = foundfile25
                        progressload.EstadoContenido.Text = contador4a
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre22 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre22 = progre22 + 1
                    End If

                Next

                If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                Else
                    progressload.Show()
                End If

                ' This is the last existence check. Its result decides only list 8's third source.
                If My.Computer.FileSystem.DirectoryExists(contad) Then
                progre23 = CPlayer.ChordsDJList8.Items.Count + 1
                For Each foundfile26 As String In My.Computer.FileSystem.GetFiles _
                   (contad, _
                    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    CPlayer.ChordsDJList8.Items.Add(foundfile26)
                    If CheckState.Checked = FadeOutOpt.CheckState Or _
                CheckState.Checked = SelectionsTiming.CheckState Then

                    Else
                        contador = CPlayer.ChordsDJList8.Items.Count

                        progressload.ProgressBar1.Maximum = contador
                        progressload.ProgressBar1.Value = progre23

                        Dim contador5a = foundfile26
                        progressload.EstadoContenido.Text = contador5a
                        progressload.EstadoContenido.Refresh()

                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progre23 & " of / de " & contador
                        progressload.EstadoCorrida.Refresh()

                        progre23 = progre23 + 1
                    End If
                Next
                End If

                progressload.Close()

                If CPlayer.ChordsDJList8.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList8.Items.Count > 0 Then
                    ' A list with no items is not selected, so if none of the three sources holds
                    ' a matching file, the count and every later step still follow. This applies
                    ' to each list, not only the last one.
                    CPlayer.ChordsDJList8.SelectedIndex = "0"
                End If

                ' TCount8 is written after list 8's selection step, whether or not that list is
                ' empty.
                CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count()

                ' This is a further Close after list 8's own Close, reached whether or not the
                ' progress window was shown during this run.
                progressload.Close()

                ' With all lists filled, the eight DjPicbox controls are hidden before the first
                ' player is started.
                CPlayer.DjPicbox1.Visible = False
                CPlayer.DjPicbox2.Visible = False
                CPlayer.DjPicbox3.Visible = False
                CPlayer.DjPicbox4.Visible = False
                CPlayer.DjPicbox5.Visible = False
                CPlayer.DjPicbox6.Visible = False
                CPlayer.DjPicbox7.Visible = False
                CPlayer.DjPicbox8.Visible = False

                ' playselec1 is hidden and Pause1 shown before player1 runs. Because playselec1 is
                ' hidden here, the player 1 block further down always runs.
                CPlayer.playselec1.Visible = False
                CPlayer.Pause1.Visible = True

                ' player1 runs only after list 1 has had its first entry selected. If list 1 is
                ' empty, its SelectedIndex is still -1 at this point.
                CPlayer.player1()
                CPlayer.cmplayer1.Visible = True

                ' Unpause belongs to this menu form, not to CPlayer, and it is enabled only once
                ' player1 has been called.
                Unpause.Enabled = True

                ' SwitchContrlsFkeys2 is checked and Timer33 started only after player1 has been
                ' called.
                CPlayer.SwitchContrlsFkeys2.CheckState = CheckState.Checked

                CPlayer.Timer33.Start()

                ' Track bars 2 to 8 are set to 100, and TrackBar1 is left alone. Each Value must
                ' lie between that bar's Minimum and Maximum, or the setter throws and the empty
                ' Catch ends the handler before the docking and sizing below.
                CPlayer.TrackBar2.Value = 100
                CPlayer.TrackBar3.Value = 100
                CPlayer.TrackBar4.Value = 100
                CPlayer.TrackBar5.Value = 100
                CPlayer.TrackBar6.Value = 100
                CPlayer.TrackBar7.Value = 100
                CPlayer.TrackBar8.Value = 100

                ' Only list 1 is docked, to the bottom of its container. The others get
                ' DockStyle.None, so their own Size and Location apply.
                CPlayer.ChordsDJList1.Dock = (DockStyle.Bottom)
                CPlayer.ChordsDJList2.Dock = (DockStyle.None)
                CPlayer.ChordsDJList3.Dock = (DockStyle.None)
                CPlayer.ChordsDJList4.Dock = (DockStyle.None)
                CPlayer.ChordsDJList5.Dock = (DockStyle.None)
                CPlayer.ChordsDJList6.Dock = (DockStyle.None)
                CPlayer.ChordsDJList7.Dock = (DockStyle.None)
                CPlayer.ChordsDJList8.Dock = (DockStyle.None)

                ' All eight lists get 807 by 236. List 1 is docked at the bottom, so its
                ' container's layout sets its width and only the 236 height takes effect there.
                CPlayer.ChordsDJList1.Size = New Size(807, 236)
                CPlayer.ChordsDJList2.Size = New Size(807, 236)
                CPlayer.ChordsDJList3.Size = New Size(807, 236)
                CPlayer.ChordsDJList4.Size = New Size(807, 236)
                CPlayer.ChordsDJList5.Size = New Size(807, 236)
                CPlayer.ChordsDJList6.Size = New Size(807, 236)
                CPlayer.ChordsDJList7.Size = New Size(807, 236)
                CPlayer.ChordsDJList8.Size = New Size(807, 236)

                ' cmplayer1 is made visible again here together with the other seven, so all eight
                ' player controls are shown even though only player1 was started.
                CPlayer.cmplayer1.Visible = True
                CPlayer.cmplayer2.Visible = True
                CPlayer.cmplayer3.Visible = True
                CPlayer.cmplayer4.Visible = True
                CPlayer.cmplayer5.Visible = True
                CPlayer.cmplayer6.Visible = True
                CPlayer.cmplayer7.Visible = True
                CPlayer.cmplayer8.Visible = True

                ' The five top selectors get fixed pixel sizes, and PlayersMainSel is the widest
                ' at 290.
                CPlayer.PicturesMainSel.Size = New Size(75, 25)
                CPlayer.ConfigMainSel.Size = New Size(98, 25)
                CPlayer.PlayersMainSel.Size = New Size(290, 25)
                CPlayer.MiscMainSel.Size = New Size(98, 25)
                CPlayer.HelpMainSel.Size = New Size(82, 25)

                ' CPlayer is set back to Normal only after the lists and selectors are placed, so
                ' it comes up with its final layout.
                CPlayer.WindowState = FormWindowState.Normal

                If Not CPlayer.playselec1.Visible Then
                    ' playselec1 was hidden earlier in this handler, so this block always runs.
                    ' Groupdown is hidden, GroupUp shown, and Timer50 is started by setting
                    ' Enabled to True.
                    CPlayer.Groupdown.Visible = False
                    CPlayer.Timer50.Enabled = True
                    CPlayer.GroupUp.Visible = True
                End If

                'player 2 animation

                If Not CPlayer.playselec2.Visible Then
                    ' This block and the ones for players 3 to 8 run only when that player's
                    ' playselec control is already hidden. Unlike playselec1, this handler never
                    ' changes playselec2 to playselec8, so the outcome depends on their state
                    ' before the click.
                    CPlayer.Groupdown2.Visible = False
                    ' Each player has its own timer, spaced two apart: Timer52 for player 2 up to
                    ' Timer64 for player 8, after Timer50 for player 1.
                    CPlayer.Timer52.Enabled = True
                    CPlayer.GroupUp2.Visible = True
                End If
                'player 3 animation

                If Not CPlayer.playselec3.Visible Then
                    CPlayer.Groupdown3.Visible = False
                    CPlayer.Timer54.Enabled = True
                    CPlayer.GroupUp3.Visible = True
                End If
                'player 4 animation

                If Not CPlayer.playselec4.Visible Then
                    CPlayer.Groupdown4.Visible = False
                    CPlayer.Timer56.Enabled = True
                    CPlayer.GroupUp4.Visible = True
                End If
                'player 5 animation

                If Not CPlayer.playselec5.Visible Then
                    CPlayer.Groupdown5.Visible = False
                    CPlayer.Timer58.Enabled = True
                    CPlayer.GroupUp5.Visible = True
                End If
                'player 6 animation

                If Not CPlayer.playselec6.Visible Then
                    CPlayer.Groupdown6.Visible = False
                    CPlayer.Timer60.Enabled = True
                    CPlayer.GroupUp6.Visible = True
                End If
                'player 7 animation

                If Not CPlayer.playselec7.Visible Then
                    CPlayer.Groupdown7.Visible = False
                    CPlayer.Timer62.Enabled = True
                    CPlayer.GroupUp7.Visible = True
                End If
                'player 8 animation

                If Not CPlayer.playselec8.Visible Then
                    CPlayer.Groupdown8.Visible = False
                    CPlayer.Timer64.Enabled = True
                    CPlayer.GroupUp8.Visible = True
                End If

                ' randomplayers is checked before the second call to
                ' loadDifPlayersAndListsSizeSettings2, so that call runs with the box already
                ' checked.
                CPlayer.randomplayers.CheckState = (CheckState.Checked)
                ' This is the second call of the same layout method. It now runs after the lists
                ' are filled, docked and sized and the selectors are resized.
                CPlayer.loadDifPlayersAndListsSizeSettings2()

                ' Opacity is a fraction, and values above 1 are treated as 1, so this shows the
                ' menu fully opaque while leaving it minimized. It is not reached when the Catch
                ' ends the handler early, so after a failure a faded menu stays at 0.1.
                Me.Opacity = 100

            End If

        Catch
        End Try

    End Sub

End Class

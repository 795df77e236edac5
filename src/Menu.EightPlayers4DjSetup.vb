' Handles the eightplayers4 button on Menu. After a Yes from the confirmation box, it fades and
' minimizes the menu when the LoadScreen setting is unset, disables the mode buttons, and then
' fills the eight CPlayer lists, ChordsDJList1 to ChordsDJList8, with media file paths. Each list
' is cleared and then filled from three roots in the same order: the user's Music folder, the
' Desktop, and C:\CmMusic when it exists. The progressload dialog is shown for each pass unless
' FadeOutOpt or SelectionsTiming is checked, and its counters run on across a list's three passes.
' Each non-empty list then gets its first entry selected and its count written to a TCount label,
' player 1 is set up through CPlayer.player1, and the CPlayer window is laid out for eight visible
' players.
Option Compare Text

Imports WMPLib
Imports AxWMPLib

Partial Public Class Menu
    Inherits Form

    ''' <summary>
    ''' Runs the whole setup synchronously on the UI thread, so the handler returns only after every
    ''' scan and the player setup finish. It reads and writes Menu controls, My.Settings and the
    ''' CPlayer default instance directly, so the order of the steps below is the order the user
    ''' sees them happen.
    ''' </summary>
    Private Sub eightplayers4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles eightplayers4.Click
        ' The Catch has no body, so any exception, such as one from a folder that cannot be read,
        ' ends the handler at that point. Work done before it stays as it is: buttons already
        ' disabled remain disabled, lists already filled keep their entries, and the faded opacity
        ' is not set back.
        Try
            ' Only Yes continues. No skips the whole body and leaves the menu and CPlayer
            ' unchanged. The comparison works because vbYes and the returned DialogResult share
            ' the numeric value of Yes.
            If MessageBox.Show("This may take several minutes depending on the files you load." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esto podría tardar unos minutos dependiendo de los archivos a cargar." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then

                ' The fade and the LoadScreen form appear only when the LoadScreen setting
                ' compares equal to Nothing. Otherwise the menu keeps its opacity and window state
                ' while the lists load.
                If My.Settings.LoadScreen = Nothing Then
                    ' Nine steps from 90 down to 10, each divided by 100, take Opacity from 0.9 to
                    ' 0.1. With 50 ms of sleep per step, the fade blocks the UI thread for about
                    ' 450 ms.
                    For a = 90 To 10 Step -10
                        Me.Opacity = a / 100
                        ' Refresh repaints at once. The loop needs it because Sleep holds the
                        ' thread, and no paint messages would be handled between steps.
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)
                    Next
                    ' The menu is minimized at 0.1 opacity. Opacity is set again only at the very
                    ' end of the handler.
                    Me.WindowState = FormWindowState.Minimized
                    ' LoadScreen is shown once the menu has been minimized.
                    LoadScreen.Show()
                End If

                ' All eight mode buttons, including the one just clicked, are disabled before the
                ' long scan so the handler cannot be started again mid-load. Nothing in this
                ' handler turns them back on.
                DJWizard.Enabled = False
                oneplayer.Enabled = False
                twoplayers1.Enabled = False
                twoplayers2.Enabled = False
                eightplayers1.Enabled = False
                eightplayers2.Enabled = False
                eightplayers3.Enabled = False
                eightplayers4.Enabled = False

                ' Timer2 runs only while SelectionsTiming is checked. The same box also hides the
                ' progress dialog during every scan below.
                If SelectionsTiming.CheckState = CheckState.Checked Then
                    Timer2.Start()
                Else
                    Timer2.Stop()
                End If

                ' The two input blocks run one after the other, and each Else writes both boxes.
                ' Both inputs filled: rsbox gets the lsTextInp text and lsbox gets the rstextInp
                ' text. Only rstextInp filled: lsbox gets that text and rsbox keeps the default.
                ' Only lsTextInp filled: both boxes end on the defaults, because the second Else
                ' overwrites rsbox.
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

                ' Fixed sizes for the two banner boxes, applied whatever text they received above.
                lsbox.Size = New Size(265, 38)
                rsbox.Size = New Size(258, 38)

                ' AccessCMdia shows the Ph7 image from the project resources for this mode.
                AccessCMdia.Image = My.Resources.Ph7

                ' CPlayer is shown before any list is filled, so its window is already up while
                ' the scans run.
                CPlayer.Show()
                ' All eight ViewReprod items are checked before the size settings are applied by
                ' the next call.
                CPlayer.ViewReprod1.CheckState = CheckState.Checked
                CPlayer.ViewReprod2.CheckState = CheckState.Checked
                CPlayer.ViewReprod3.CheckState = CheckState.Checked
                CPlayer.ViewReprod4.CheckState = CheckState.Checked
                CPlayer.ViewReprod5.CheckState = CheckState.Checked
                CPlayer.ViewReprod6.CheckState = CheckState.Checked
                CPlayer.ViewReprod7.CheckState = CheckState.Checked
                CPlayer.ViewReprod8.CheckState = CheckState.Checked
                ' First of two calls to this method. The second comes at the end, after the
                ' docking, sizing and visibility changes.
                CPlayer.loadDifPlayersAndListsSizeSettings2()

                ' List 1's old selection is saved to the AutTimS1 setting before Clear discards
                ' it. With nothing selected, this stores -1.
                My.Settings.AutTimS1 = CPlayer.ChordsDJList1.SelectedIndex
                CPlayer.ChordsDJList1.Items.Clear()
                ' Progress display rule used before every pass: if FadeOutOpt or SelectionsTiming
                ' is checked, the empty Then branch shows nothing; otherwise the progressload
                ' dialog is shown. The same test is repeated for each file, so the dialog's
                ' controls are touched only when it is in use.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' One counter per folder pass, 24 in all (8 lists by 3 roots). Each later pass of a
                ' list sets its counter one past the files already in the list, so the count goes
                ' on across the passes.
                Dim progresstot As Integer = 1
                Dim progresstot2 As Integer = 1
                Dim progresstot3 As Integer = 1
                Dim progresstot4 As Integer = 1
                Dim progresstot5 As Integer = 1
                Dim progresstot6 As Integer = 1
                Dim progresstot7 As Integer = 1
                Dim progresstot8 As Integer = 1
                Dim progresstot9 As Integer = 1
                Dim progresstotB As Integer = 1
                Dim progresstotC As Integer = 1
                Dim progresstotD As Integer = 1
                Dim progresstotE As Integer = 1
                Dim progresstotF As Integer = 1
                Dim progresstotG As Integer = 1
                Dim progresstotH As Integer = 1
                Dim progresstotI As Integer = 1
                Dim progresstotJ As Integer = 1
                Dim progresstotK As Integer = 1
                Dim progresstotL As Integer = 1
                Dim progresstotM As Integer = 1
                Dim progresstotN As Integer = 1
                Dim progresstotO As Integer = 1
                Dim progresstotQ As Integer = 1
                ' GetFiles with SearchAllSubDirectories walks the Music folder and all its
                ' subfolders, matching any of the eight wildcard patterns. It returns full paths,
                ' which the loop adds in the order returned. A folder the search cannot read
                ' raises an exception, which ends the whole handler through the Catch.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ' Each match is added as its full path string. No check is made for a path
                    ' already in the list.
                    CPlayer.ChordsDJList1.Items.Add(foundFile)

                    ' Per-file progress update, skipped under the same two options that keep the
                    ' dialog hidden.
                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        ' Total is read after the Add, so it includes the file just added and
                        ' grows by one for each file.
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList1.Items.Count
                        ' Maximum is raised before Value is written because a ProgressBar rejects
                        ' a Value above its Maximum. On every file the two values are equal, so
                        ' the bar stays full while the label counts up.
                        progressload.ProgressBar1.Maximum = Total
                        ' Total counts the whole list, and each pass's counter goes on from the
                        ' files already in it. With 40 files from Music and 10 from the Desktop,
                        ' the Desktop pass shows "41 of 41" up to "50 of 50".
                        progressload.ProgressBar1.Value = progresstot
                        ' EstadoContenido shows the path of the file just added.
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        ' Each Refresh repaints its label immediately. Without it, the labels
                        ' would not change until the scan ends, because the loop never yields to
                        ' the message loop.
                        progressload.EstadoContenido.Refresh()
                        ' With 12 files found in Music, the label runs from "Adding / Añadiendo 1
                        ' of / de 1" up to "12 of / de 12".
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        ' The counter advances only when progress is shown. With the dialog hidden
                        ' it stays at 1, and nothing later reads this pass's counter.
                        progresstot = progresstot + 1
                    End If
                Next

                ' Closes the dialog between the Music and Desktop passes. The Show just below
                ' brings it back when progress is enabled, because a VB default form instance is
                ' created anew after it has been closed.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' The counter is set here rather than left at 1, so the Desktop pass continues
                ' list 1's numbering instead of restarting at 1.
                progresstot2 = CPlayer.ChordsDJList1.Items.Count + 1
                ' Same search as the Music pass, with the Desktop as root. Its files follow the
                ' Music entries in the list.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList1.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList1.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        ' Same rule as the Music pass: Maximum first, with a counter that goes on
                        ' from the list's earlier entries while Total keeps growing.
                        progressload.ProgressBar1.Value = progresstot2
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot2 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot2 = progresstot2 + 1
                    End If
                Next

                ' The dialog is shown again before the folder check. When C:\CmMusic is missing,
                ' it stays up with the last Desktop values until the Close below.
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' One fixed folder is the third source for every list. It is searched only when
                ' it exists, so without it the remaining lists and the player setup still follow.
                Dim StrRutaT2 As String = "C:\CmMusic"
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                progresstotF = CPlayer.ChordsDJList1.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ' Files from the fixed folder go after the Desktop entries, so list 1 holds
                    ' Music entries, then Desktop entries, then fixed-folder entries.
                    CPlayer.ChordsDJList1.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList1.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        ' For list 1 the fixed-folder pass continues the same count, so with 50
                        ' entries already loaded its first file shows "51 of 51".
                        progressload.ProgressBar1.Value = progresstotF
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotF & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotF = progresstotF + 1
                    End If
                Next
                End If

                ' Closes the dialog for list 1. When the fixed folder is missing, control comes
                ' straight here from the existence check.
                progressload.Close()

                ' Clear left nothing selected, so this always picks the first entry. The quoted
                ' values are converted and compared as numbers. An empty list is left with no
                ' selection, and its count and the later lists still follow.
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList1.Items.Count > 0 Then
                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                End If

                ' The count is written as the label text through implicit conversion. It shows 0
                ' when none of the three roots held a matching file.
                CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                ' List 2 repeats list 1's three passes with its own counters: progresstot3,
                ' progresstot4 and progresstotG. The list is rebuilt by new searches rather than
                ' copied from list 1, so it reflects the folders as they are at this moment.
                CPlayer.ChordsDJList2.Items.Clear()
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' Music pass for list 2. progresstot3 is still 1, which matches the emptied list.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList2.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList2.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        ' As in list 1, Value and Maximum are equal here on each file, so setting
                        ' Maximum first keeps Value in range.
                        progressload.ProgressBar1.Value = progresstot3
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot3 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot3 = progresstot3 + 1
                    End If
                Next

                ' Closes list 2's dialog after the Music pass. As with list 1, the Show below
                ' reopens it only when progress is enabled.
                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' progresstot4 continues list 2's count past its Music entries. With 30 of them,
                ' the first Desktop file shows "31 of / de 31".
                progresstot4 = CPlayer.ChordsDJList2.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList2.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList2.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstot4
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot4 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot4 = progresstot4 + 1
                    End If
                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' The existence test is repeated for each list, so a folder created or removed
                ' during the load changes only the lists scanned after that moment.
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                ' progresstotG continues after list 2's Music and Desktop entries.
                progresstotG = CPlayer.ChordsDJList2.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList2.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList2.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotG
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotG & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotG = progresstotG + 1
                    End If
                Next
                End If

                ' Final Close for list 2, reached whether or not the fixed folder was searched.
                progressload.Close()

                ' As for list 1, the numeric comparison with the quoted value selects entry 0 only
                ' when nothing is selected and the list has items.
                If CPlayer.ChordsDJList2.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList2.Items.Count > 0 Then
                    CPlayer.ChordsDJList2.SelectedIndex = "0"
                End If

                ' TCount2 gets list 2's own total, counted separately from list 1.
                CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                ' List 3 starts here, with counters progresstot5, progresstot6 and progresstotI.
                CPlayer.ChordsDJList3.Items.Clear()
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList3.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList3.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        ' progresstot5 starts at 1 against the list just cleared, so Value and
                        ' Maximum match from the first file.
                        progressload.ProgressBar1.Value = progresstot5
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot5 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot5 = progresstot5 + 1
                    End If
                Next

                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' Desktop counter for list 3, one past its Music entries.
                progresstot6 = CPlayer.ChordsDJList3.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList3.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList3.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstot6
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot6 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot6 = progresstot6 + 1
                    End If
                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                ' Fixed-folder counter for list 3, one past its Music and Desktop entries.
                progresstotI = CPlayer.ChordsDJList3.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList3.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList3.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotI
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotI & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotI = progresstotI + 1
                    End If
                Next
                End If

                progressload.Close()

                ' Entry 0 is selected only if list 3 has items and no selection.
                If CPlayer.ChordsDJList3.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList3.Items.Count > 0 Then
                    CPlayer.ChordsDJList3.SelectedIndex = "0"
                End If

                ' TCount3 shows list 3's total.
                CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                ' List 4 starts here, with counters progresstot7, progresstot8 and progresstotK.
                CPlayer.ChordsDJList4.Items.Clear()
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList4.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList4.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstot7
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot7 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot7 = progresstot7 + 1
                    End If
                Next

                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' Desktop counter for list 4, continuing its numbering.
                progresstot8 = CPlayer.ChordsDJList4.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList4.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList4.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstot8
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot8 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot8 = progresstot8 + 1
                    End If
                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                ' Fixed-folder counter for list 4, continuing after its Music and Desktop entries.
                progresstotK = CPlayer.ChordsDJList4.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList4.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList4.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotK
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotK & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotK = progresstotK + 1
                    End If
                Next
                End If

                progressload.Close()

                ' Entry 0 is selected only if list 4 has items and no selection.
                If CPlayer.ChordsDJList4.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList4.Items.Count > 0 Then
                    CPlayer.ChordsDJList4.SelectedIndex = "0"
                End If

                ' TCount4 shows list 4's total.
                CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                ' List 5 starts here, with counters progresstot9, progresstotB and progresstotM.
                CPlayer.ChordsDJList5.Items.Clear()
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList5.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList5.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstot9
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstot9 & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstot9 = progresstot9 + 1
                    End If
                Next

                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' Desktop counter for list 5, one past its Music entries.
                progresstotB = CPlayer.ChordsDJList5.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList5.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList5.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotB
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotB & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotB = progresstotB + 1
                    End If
                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                ' Fixed-folder counter for list 5, one past its earlier entries.
                progresstotM = CPlayer.ChordsDJList5.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList5.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList5.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotM
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotM & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotM = progresstotM + 1
                    End If
                Next
                End If

                progressload.Close()

                ' Entry 0 is selected only if list 5 has items and no selection.
                If CPlayer.ChordsDJList5.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList5.Items.Count > 0 Then
                    CPlayer.ChordsDJList5.SelectedIndex = "0"
                End If

                ' TCount5 shows list 5's total.
                CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count
                ' List 6 starts here, with counters progresstotC, progresstotD and progresstotO.
                CPlayer.ChordsDJList6.Items.Clear()
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList6.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList6.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotC
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotC & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotC = progresstotC + 1
                    End If
                Next

                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' Desktop counter for list 6, continuing its numbering.
                progresstotD = CPlayer.ChordsDJList6.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList6.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList6.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotD
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotD & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotD = progresstotD + 1
                    End If
                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                ' Fixed-folder counter for list 6, continuing after its Music and Desktop entries.
                progresstotO = CPlayer.ChordsDJList6.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList6.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList6.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotO
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotO & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotO = progresstotO + 1
                    End If
                Next
                End If

                progressload.Close()

                ' Entry 0 is selected only if list 6 has items and no selection.
                If CPlayer.ChordsDJList6.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList6.Items.Count > 0 Then
                    CPlayer.ChordsDJList6.SelectedIndex = "0"
                End If

                ' TCount6 shows list 6's total.
                CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count
                ' List 7 starts here, with counters progresstotE, progresstotJ and progresstotQ.
                CPlayer.ChordsDJList7.Items.Clear()
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList7.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList7.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotE
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotE & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotE = progresstotE + 1
                    End If
                Next

                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' Desktop counter for list 7, one past its Music entries.
                progresstotJ = CPlayer.ChordsDJList7.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList7.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList7.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotJ
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotJ & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotJ = progresstotJ + 1
                    End If
                Next

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                ' Fixed-folder counter for list 7, one past its earlier entries.
                progresstotQ = CPlayer.ChordsDJList7.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList7.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList7.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotQ
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotQ & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotQ = progresstotQ + 1
                    End If
                Next
                End If

                progressload.Close()

                ' Entry 0 is selected only if list 7 has items and no selection.
                If CPlayer.ChordsDJList7.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList7.Items.Count > 0 Then
                    CPlayer.ChordsDJList7.SelectedIndex = "0"
                End If

                ' TCount7 shows list 7's total.
                CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                ' List 8, the last, starts here, with counters progresstotH, progresstotL and
                ' progresstotN.
                CPlayer.ChordsDJList8.Items.Clear()
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList8.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList8.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotH
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotH & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotH = progresstotH + 1
                    End If
                Next

                progressload.Close()

                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                ' Desktop counter for list 8, continuing its numbering.
                progresstotL = CPlayer.ChordsDJList8.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList8.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList8.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotL
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotL & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotL = progresstotL + 1
                    End If
                Next
                If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                Else : progressload.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists(StrRutaT2) Then
                ' Fixed-folder counter for list 8, continuing after its Music and Desktop entries.
                progresstotN = CPlayer.ChordsDJList8.Items.Count + 1
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
           StrRutaT2, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    CPlayer.ChordsDJList8.Items.Add(foundFile)

                    If FadeOutOpt.CheckState = CheckState.Checked Or SelectionsTiming.CheckState = CheckState.Checked Then
                    Else
                        Dim Total As Integer = 0
                        Total = CPlayer.ChordsDJList8.Items.Count
                        progressload.ProgressBar1.Maximum = Total
                        progressload.ProgressBar1.Value = progresstotN
                        Dim lastfoundfile As String = foundFile
                        progressload.EstadoContenido.Text = lastfoundfile
                        progressload.EstadoContenido.Refresh()
                        progressload.EstadoCorrida.Text = "Adding / Añadiendo " & progresstotN & " of / de " & Total
                        progressload.EstadoCorrida.Refresh()
                        progresstotN = progresstotN + 1
                    End If
                Next
                End If

                progressload.Close()

                ' Entry 0 is selected only if list 8 has items and no selection.
                If CPlayer.ChordsDJList8.SelectedIndex = "-1" AndAlso CPlayer.ChordsDJList8.Items.Count > 0 Then
                    CPlayer.ChordsDJList8.SelectedIndex = "0"
                End If
                CPlayer.TCount8.Text = CPlayer.ChordsDJList8.Items.Count
                ' A second Close after list 8, so player setup begins with no progress dialog
                ' open.
                progressload.Close()
                ' All eight DjPicbox images are hidden before the players are made visible below.
                CPlayer.DjPicbox1.Visible = False
                CPlayer.DjPicbox2.Visible = False
                CPlayer.DjPicbox3.Visible = False
                CPlayer.DjPicbox4.Visible = False
                CPlayer.DjPicbox5.Visible = False
                CPlayer.DjPicbox6.Visible = False
                CPlayer.DjPicbox7.Visible = False
                CPlayer.DjPicbox8.Visible = False
                ' Hiding playselec1 here also decides the first Groupdown/GroupUp block further
                ' down, which tests that button's visibility.
                CPlayer.playselec1.Visible = False
                CPlayer.Pause1.Visible = True

                ' CPlayer.player1 is called only after all eight lists are filled and any
                ' non-empty list has entry 0 selected.
                CPlayer.player1()
                CPlayer.cmplayer1.Visible = True
                ' Unpause on the menu is enabled once player 1 has been set up.
                Unpause.Enabled = True

                ' SwitchContrlsFkeys2 is checked after player 1 is called, and Timer33 is started
                ' right after.
                CPlayer.SwitchContrlsFkeys2.CheckState = CheckState.Checked

                CPlayer.Timer33.Start()

                ' Seven trackbars, TrackBar2 to TrackBar8, are set to 100. A value outside a
                ' trackbar's Minimum to Maximum range would raise an exception here and end the
                ' handler through the Catch.
                CPlayer.TrackBar2.Value = 100
                CPlayer.TrackBar3.Value = 100
                CPlayer.TrackBar4.Value = 100
                CPlayer.TrackBar5.Value = 100
                CPlayer.TrackBar6.Value = 100
                CPlayer.TrackBar7.Value = 100
                CPlayer.TrackBar8.Value = 100

                ' Only list 1 is docked to the bottom; the other seven are undocked so their Size
                ' applies in both directions. For docked list 1, the width follows its container,
                ' and only the 236 height from below takes effect.
                CPlayer.ChordsDJList1.Dock = DockStyle.Bottom
                CPlayer.ChordsDJList2.Dock = DockStyle.None
                CPlayer.ChordsDJList3.Dock = DockStyle.None
                CPlayer.ChordsDJList4.Dock = DockStyle.None
                CPlayer.ChordsDJList5.Dock = DockStyle.None
                CPlayer.ChordsDJList6.Dock = DockStyle.None
                CPlayer.ChordsDJList7.Dock = DockStyle.None
                CPlayer.ChordsDJList8.Dock = DockStyle.None

                ' Each of the eight lists is given 807 by 236.
                CPlayer.ChordsDJList1.Size = New Size(807, 236)
                CPlayer.ChordsDJList2.Size = New Size(807, 236)
                CPlayer.ChordsDJList3.Size = New Size(807, 236)
                CPlayer.ChordsDJList4.Size = New Size(807, 236)
                CPlayer.ChordsDJList5.Size = New Size(807, 236)
                CPlayer.ChordsDJList6.Size = New Size(807, 236)
                CPlayer.ChordsDJList7.Size = New Size(807, 236)
                CPlayer.ChordsDJList8.Size = New Size(807, 236)

                ' All eight players are made visible. cmplayer1 was already shown just after the
                ' player1 call.
                CPlayer.cmplayer1.Visible = True
                CPlayer.cmplayer2.Visible = True
                CPlayer.cmplayer3.Visible = True
                CPlayer.cmplayer4.Visible = True
                CPlayer.cmplayer5.Visible = True
                CPlayer.cmplayer6.Visible = True
                CPlayer.cmplayer7.Visible = True
                CPlayer.cmplayer8.Visible = True

                ' Fixed widths for the five header selectors, all 25 high.
                CPlayer.PicturesMainSel.Size = New Size(75, 25)
                CPlayer.ConfigMainSel.Size = New Size(98, 25)
                CPlayer.PlayersMainSel.Size = New Size(290, 25)
                CPlayer.MiscMainSel.Size = New Size(98, 25)
                CPlayer.HelpMainSel.Size = New Size(82, 25)

                ' CPlayer is restored to Normal before the per-player checks below.
                CPlayer.WindowState = FormWindowState.Normal
                ' For each player whose playselec button is hidden, its Groupdown is hidden, its
                ' timer enabled and its GroupUp shown. Player 1 always takes this branch because
                ' playselec1 was hidden above; players 2 to 8 depend on state set outside this
                ' handler. The timers go up by two, from Timer50 for player 1 to Timer64 for
                ' player 8.
                If CPlayer.playselec1.Visible = False Then
                    CPlayer.Groupdown.Visible = False
                    CPlayer.Timer50.Enabled = True
                    CPlayer.GroupUp.Visible = True
                End If
                If CPlayer.playselec2.Visible = False Then
                    CPlayer.Groupdown2.Visible = False
                    CPlayer.Timer52.Enabled = True
                    CPlayer.GroupUp2.Visible = True
                End If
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
                If CPlayer.playselec8.Visible = False Then
                    CPlayer.Groupdown8.Visible = False
                    CPlayer.Timer64.Enabled = True
                    CPlayer.GroupUp8.Visible = True
                End If
                ' randomplayers is checked after all the group and timer changes.
                CPlayer.randomplayers.CheckState = CheckState.Checked

                ' Second call to the size-settings method, now made after the docking, sizes and
                ' visibility set above, so it runs against the final layout.
                CPlayer.loadDifPlayersAndListsSizeSettings2()
                ' Form.Opacity is limited to 1.0, so assigning 100 makes the menu fully opaque
                ' again after the fade. Its minimized state is left as it is.
                Me.Opacity = 100



            End If
        Catch

        End Try

    End Sub

End Class

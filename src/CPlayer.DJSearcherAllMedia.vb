' Handles clicks on six collage text frames by showing a matching text window, copies the volume
' slider's time text into a field on the Menu form, and fills one of eight DJ lists with media
' file paths. The fill step searches the user's music folder, the desktop and a fixed folder, each
' through all subfolders. The digit typed in PlayerAutDJSel3 picks which list and which count
' label get the results, and the auto-DJ checkbox must be checked first. Failures while showing
' windows or copying text are ignored without a message, while search failures are reported in a
' message box.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Collages Text"

    ' Unique Screen for Text Display.

    Private Sub CollageTxtFrame3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame3.Click
        ' Any exception from showing the window is caught and dropped, so a failed click leaves no
        ' trace. If the window is already visible, calling Show again does not open a second copy
        ' of it.
        Try

            CreateText3.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Frames 4 through 8 repeat the frame 3 pattern, each opening its own numbered text window
    ''' with the same silent catch.
    ''' </summary>
    Private Sub CollageTxtFrame4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame4.Click
        Try


            CreateText4.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CollageTxtFrame5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame5.Click
        Try

            CreateText5.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CollageTxtFrame6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame6.Click
        Try

            CreateText6.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CollageTxtFrame7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame7.Click
        Try

            CreateText7.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CollageTxtFrame8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame8.Click
        Try


            CreateText8.Show()
        Catch ex As Exception
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' This runs on every text change of the slider's time box, so the Menu field follows each edit
    ''' rather than only the final value.
    ''' </summary>
    Private Sub VolumeSliderTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeSliderTime.TextChanged
        Try
            ' Accessing My.Forms.Menu creates the default Menu instance if it does not exist yet.
            ' Any error here is swallowed.
            My.Forms.Menu.ScanTiming.Text = VolumeSliderTime.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checks the gate first, then runs whichever of the eight blocks matches the player digit.
    ''' Each block scans three folders into its list, selects the first item if none is selected,
    ''' and writes the count. If the text is not one of "1" to "8", for example "9", no block runs
    ''' and no message appears.
    ''' </summary>
    Private Sub SearchAndPlayAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchAndPlayAll.Click
        Try
            ' `And` evaluates both sides. Both are plain property reads, so this has no side
            ' effects. When the box is unchecked or the text is empty, control goes to the
            ' bilingual prompt in the Else branch.
            If AutoDJactnsChk.CheckState = CheckState.Checked And PlayerAutDJSel3.Text <> "" Then


                ' Player 1 fills ChordsDJList1 and TCount. The list is never cleared, so clicking
                ' twice with the same digit appends every path a second time and doubles the
                ' count.
                If PlayerAutDJSel3.Text = "1" Then


                    ' GetFiles returns full paths for files matching any listed wildcard, searched
                    ' through all subdirectories. Files are added in the order returned, and
                    ' music-folder files come before desktop files.
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList1.Items.Add(Artist)
                    Next

                    ' Holds the fixed folder path used for the third scan.
                    Dim Artist1 As String

                    ' The desktop scan appends after the music-folder results, still without
                    ' clearing the list.
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList1.Items.Add(Artist)
                    Next


                    ' Literal path checked with DirectoryExists before the scan. A missing folder
                    ' is skipped quietly rather than raising an error.
                    Artist1 = "C:\CmMusic"

                    ' This fixed folder is searched only when it exists. GetFiles still throws when
                    ' a subfolder cannot be read. The catch at the end then shows the error: the
                    ' paths already added from the music folder and desktop stay in the list, but
                    ' no item is selected and the count label is not updated.
                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList1.Items.Add(Artist)
                    Next
                    End If


                    ' SelectedIndex is -1 when nothing is selected, and the string literals here
                    ' are converted to Integer. If all three scans found nothing, no index is set
                    ' and the count label still shows the count.
                    If (ChordsDJList1.SelectedIndex = "-1") And ChordsDJList1.Items.Count > 0 Then
                        ChordsDJList1.SelectedIndex = "0"
                    End If

                    ' FormatNumber with zero decimals groups digits by the current culture. For
                    ' example, 1234 items shows as "1,234" under a US culture, whereas the other
                    ' seven blocks show plain "1234".
                    TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)


                End If

                ' Player 2 fills ChordsDJList2 and TCount2. Its music-folder wildcard list names
                ' the last five patterns twice, and the desktop and fixed-folder scans use the
                ' usual list.
                If PlayerAutDJSel3.Text = "2" Then

                    ' Each block declares its own Artist1, so the fixed path is scoped to that
                    ' block.
                    Dim Artist1 As String


                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList2.Items.Add(Artist)
                    Next

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList2.Items.Add(Artist)
                    Next

                    Artist1 = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList2.Items.Add(Artist)
                    Next
                    End If

                    ' Selects the first item only if nothing is already selected, so a selection
                    ' kept from an earlier click survives a rescan.
                    If (ChordsDJList2.SelectedIndex = "-1") And ChordsDJList2.Items.Count > 0 Then
                        ChordsDJList2.SelectedIndex = "0"
                    End If

                    ' Assigning the Integer count converts it with no digit grouping. For example,
                    ' 1234 becomes "1234", unlike TCount in the player 1 block.
                    TCount2.Text = ChordsDJList2.Items.Count
                End If

                ' Player 3 writes ChordsDJList3 and TCount3. The steps are the same as in the
                ' other blocks, including appending without clearing.
                If PlayerAutDJSel3.Text = "3" Then

                    Dim Artist1 As String

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList3.Items.Add(Artist)
                    Next

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList3.Items.Add(Artist)
                    Next

                    Artist1 = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList3.Items.Add(Artist)
                    Next
                    End If

                    If (ChordsDJList3.SelectedIndex = "-1") And ChordsDJList3.Items.Count > 0 Then
                        ChordsDJList3.SelectedIndex = "0"
                    End If

                    TCount3.Text = ChordsDJList3.Items.Count
                End If

                ' Player 4 writes ChordsDJList4 and TCount4.
                If PlayerAutDJSel3.Text = "4" Then

                    Dim Artist1 As String

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList4.Items.Add(Artist)
                    Next

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList4.Items.Add(Artist)
                    Next

                    Artist1 = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList4.Items.Add(Artist)
                    Next
                    End If

                    If (ChordsDJList4.SelectedIndex = "-1") And ChordsDJList4.Items.Count > 0 Then
                        ChordsDJList4.SelectedIndex = "0"
                    End If

                    TCount4.Text = ChordsDJList4.Items.Count
                End If

                ' Player 5 writes ChordsDJList5 and TCount5.
                If PlayerAutDJSel3.Text = "5" Then

                    Dim Artist1 As String

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList5.Items.Add(Artist)
                    Next

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList5.Items.Add(Artist)
                    Next

                    Artist1 = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList5.Items.Add(Artist)
                    Next
                    End If

                    If (ChordsDJList5.SelectedIndex = "-1") And ChordsDJList5.Items.Count > 0 Then
                        ChordsDJList5.SelectedIndex = "0"
                    End If

                    TCount5.Text = ChordsDJList5.Items.Count
                End If

                ' Player 6 writes ChordsDJList6 and TCount6.
                If PlayerAutDJSel3.Text = "6" Then

                    Dim Artist1 As String

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList6.Items.Add(Artist)
                    Next

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList6.Items.Add(Artist)
                    Next

                    Artist1 = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList6.Items.Add(Artist)
                    Next
                    End If

                    If (ChordsDJList6.SelectedIndex = "-1") And ChordsDJList6.Items.Count > 0 Then
                        ChordsDJList6.SelectedIndex = "0"
                    End If

                    TCount6.Text = ChordsDJList6.Items.Count
                End If

                ' Player 7 writes ChordsDJList7 and TCount7.
                If PlayerAutDJSel3.Text = "7" Then

                    Dim Artist1 As String

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList7.Items.Add(Artist)
                    Next

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList7.Items.Add(Artist)
                    Next

                    Artist1 = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList7.Items.Add(Artist)
                    Next
                    End If

                    If (ChordsDJList7.SelectedIndex = "-1") And ChordsDJList7.Items.Count > 0 Then
                        ChordsDJList7.SelectedIndex = "0"
                    End If

                    TCount7.Text = ChordsDJList7.Items.Count
                End If

                ' Player 8 writes ChordsDJList8 and TCount8. The blocks are separate `If` tests,
                ' but only one can match because they all compare the same text against different
                ' digits.
                If PlayerAutDJSel3.Text = "8" Then

                    Dim Artist1 As String

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList8.Items.Add(Artist)
                    Next

                    For Each Artist As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList8.Items.Add(Artist)
                    Next

                    Artist1 = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(Artist1) Then
                    For Each Artist As String In My.Computer.FileSystem.GetFiles(Artist1, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                        ChordsDJList8.Items.Add(Artist)
                    Next
                    End If

                    If (ChordsDJList8.SelectedIndex = "-1") And ChordsDJList8.Items.Count > 0 Then
                        ChordsDJList8.SelectedIndex = "0"
                    End If

                    ' When the block matches, this count is written only after all three scans
                    ' finish. An exception part way through skips it, leaving the label at its old
                    ' value.
                    TCount8.Text = ChordsDJList8.Items.Count
                End If

            Else
                ' Shown in English and Spanish when the checkbox is unchecked or the player text
                ' is empty. No list is touched in that case.
                MsgBox("Activate and Enter a Player Option" & vbCr & vbCr & "Activar y Entrar una Opción de Reproductor", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
            ' Covers a failure in any block. The message adds the exception text after both
            ' translations, and paths appended before the failure stay in the list.
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

End Class

Option Compare Text

Imports PELNELIA.CPlayer
Imports System.IO
Imports win = System.Windows.Forms


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the playlist of the player number entered in PlayerAutDJSel2 with video files. If
    ''' nothing is selected, it selects the first entry, and it shows the entry count in that
    ''' player's TCount label.
    ''' </summary>
    Private Sub SearchAndPlayVideo_Click(sender As Object, e As EventArgs) Handles SearchAndPlayVideo.Click
        ' Every exception in the body is caught by the Catch below, which shows its message and
        ' ends the click. Entries already added to the list stay there, and the
        ' later steps of that branch do not run.
        Try
            ' Only a checked box together with a non-empty player number gets past this test. Any
            ' other non-empty text, such as "9", matches none of the branches below, so the click
            ' does nothing and shows no message.
            If AutoDJactnsChk.CheckState = CheckState.Checked And PlayerAutDJSel2.Text <> "" Then
                If PlayerAutDJSel2.Text = "1" Then
                    Dim foundFiles As String

                    ' GetFiles returns full paths from the folder and all its subfolders, matched
                    ' by extension only. The folders are read in this order: Pictures, Music,
                    ' Desktop, then the fixed folder, and the playlist and its first entry follow
                    ' that order.
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ' This handler only appends and never clears the list, so a second click
                        ' adds every path again after the first set.
                        ChordsDJList1.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList1.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList1.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    ' This folder is searched only when it exists. If it is missing, it is
                    ' skipped, and the selection and count below still follow the files from the
                    ' three special folders.
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList1.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    ' The string "-1" is converted to a number for this comparison. An existing
                    ' selection is kept, so only a list with nothing selected moves to its first
                    ' entry.
                    If ChordsDJList1.SelectedIndex = "-1" And ChordsDJList1.Items.Count > 0 Then
                        ' An empty list is not selected, so the count label below is still
                        ' updated when no videos are found.
                        ChordsDJList1.SelectedIndex = "0"
                    End If
                    ' FormatNumber with zero decimals adds digit grouping for the current culture,
                    ' so 1234 shows as "1,234". The other seven players assign the raw count,
                    ' which shows as "1234".
                    TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                End If

                ' Same steps as player 1, writing to ChordsDJList2 and TCount2. Players 3 to 8
                ' below follow the same pattern with their own list and label.
                If PlayerAutDJSel2.Text = "2" Then
                    Dim foundFiles As String
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList2.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList2.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList2.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList2.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    If ChordsDJList2.SelectedIndex = "-1" And ChordsDJList2.Items.Count > 0 Then
                        ChordsDJList2.SelectedIndex = "0"
                    End If
                    ' The integer count is converted to text implicitly, without digit grouping.
                    TCount2.Text = ChordsDJList2.Items.Count
                End If

                If PlayerAutDJSel2.Text = "3" Then
                    Dim foundFiles As String
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList3.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList3.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList3.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList3.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    If ChordsDJList3.SelectedIndex = "-1" And ChordsDJList3.Items.Count > 0 Then
                        ChordsDJList3.SelectedIndex = "0"
                    End If
                    TCount3.Text = ChordsDJList3.Items.Count
                End If

                If PlayerAutDJSel2.Text = "4" Then
                    Dim foundFiles As String
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList4.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList4.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList4.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList4.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    If ChordsDJList4.SelectedIndex = "-1" And ChordsDJList4.Items.Count > 0 Then
                        ChordsDJList4.SelectedIndex = "0"
                    End If
                    TCount4.Text = ChordsDJList4.Items.Count
                End If

                If PlayerAutDJSel2.Text = "5" Then
                    Dim foundFiles As String
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList5.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList5.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList5.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList5.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    If ChordsDJList5.SelectedIndex = "-1" And ChordsDJList5.Items.Count > 0 Then
                        ChordsDJList5.SelectedIndex = "0"
                    End If
                    TCount5.Text = ChordsDJList5.Items.Count
                End If

                If PlayerAutDJSel2.Text = "6" Then
                    Dim foundFiles As String
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList6.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList6.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList6.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList6.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    If ChordsDJList6.SelectedIndex = "-1" And ChordsDJList6.Items.Count > 0 Then
                        ChordsDJList6.SelectedIndex = "0"
                    End If
                    TCount6.Text = ChordsDJList6.Items.Count
                End If

                If PlayerAutDJSel2.Text = "7" Then
                    Dim foundFiles As String
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList7.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList7.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList7.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList7.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    If ChordsDJList7.SelectedIndex = "-1" And ChordsDJList7.Items.Count > 0 Then
                        ChordsDJList7.SelectedIndex = "0"
                    End If
                    TCount7.Text = ChordsDJList7.Items.Count
                End If
                If PlayerAutDJSel2.Text = "8" Then
                    Dim foundFiles As String
                    For Each foundFiles In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList8.Items.Add(foundFiles) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles1 As String
                    For Each foundFiles1 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList8.Items.Add(foundFiles1) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles2 As String
                    For Each foundFiles2 In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList8.Items.Add(foundFiles2) 'Collections the files in the ListBox  
                    Next
                    Dim foundFiles7 As String
                    Dim cmFils As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(cmFils) Then
                    For Each foundFiles7 In My.Computer.FileSystem.GetFiles(cmFils, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv") ' For All Files In Default Folder(s)
                        ChordsDJList8.Items.Add(foundFiles7) 'Collections the files in the ListBox  
                    Next
                    End If
                    If ChordsDJList8.SelectedIndex = "-1" And ChordsDJList8.Items.Count > 0 Then
                        ChordsDJList8.SelectedIndex = "0"
                    End If
                    TCount8.Text = ChordsDJList8.Items.Count
                End If
            Else
                ' Chr(13) is a carriage return, which puts the Spanish text on its own line under
                ' the English.
                MsgBox("Activate and Enter a Player Option" & Chr(13) & "Activar y Entrar una Opción de Reproductor", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
            MsgBox("The search could not finish." & Chr(13) & "La búsqueda no pudo terminar." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
End Class

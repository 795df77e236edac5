' Lets player panel 8 take a background picture chosen from disk, and fills the track lists of up
' to eight player panels by scanning folders for sound files. Both handlers act only on panels
' whose ViewReprod check box is checked, and the scan also needs that panel's SoptionP box. For
' each such panel the scan clears the list and appends full paths from My Music, then from
' C:\CmMusic when that folder exists, then from the Desktop. It then selects the first entry and
' writes the entry count to the panel's TCount label. Both handlers end in an empty Catch, so any
' failure shows no message.
Imports System.Drawing.Imaging
Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Imports System.IO
Imports WMPLib
Imports System.Drawing
Imports System.Math
Imports System.Windows.Forms
Imports clsDropFiles
Imports System.Linq
Imports System.Xml.Serialization


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Changes the background image of PlayerGroup8 only while ViewReprod8 is checked; otherwise
    ''' the click does nothing.
    ''' </summary>
    Public Sub PicQuick8_Click(sender As System.Object, e As System.EventArgs) Handles PicQuick8.Click
        Try
            If ViewReprod8.CheckState = CheckState.Checked Then
                ' The dialog title and filter are set again on every click, so settings left over
                ' from another use of OpenFileDialog1 do not carry into this one.
                OpenFileDialog1.Title = "Pelnelia"
                ' Any file can be picked. Image.FromStream throws on a file that is not an image,
                ' and the empty Catch then leaves the current background unchanged.
                OpenFileDialog1.Filter = "All Files |*.*"
                ' On Cancel, Reset puts the shared dialog back to its default settings, including
                ' its filter and title.
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    'If ther user selects a file, show it in picturebox
                    Dim oldImage As Image = PlayerGroup8.BackgroundImage
                    ' If LoadImageUnlocked throws, this assignment never happens and control jumps
                    ' to the Catch. The old image then stays both assigned and undisposed.
                    PlayerGroup8.BackgroundImage = LoadImageUnlocked(OpenFileDialog1.FileName)
                    ' The Nothing check covers the first pick, when the group may still have no
                    ' background image.
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the track list of each of the eight panels whose ViewReprod and SoptionP boxes are
    ''' both checked. A panel with either box unchecked keeps its old list and count. One Try covers
    ''' all eight blocks, so if any GetFiles call throws (for example on a subfolder it cannot
    ''' read), the remaining blocks are skipped. The list being filled at that moment keeps only the
    ''' paths it got before the error.
    ''' </summary>
    Public Sub soundsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soundsearch.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ' A search option that is not checked leaves this list exactly as it was, even
                ' when the panel is visible.
                If SoptionP1.CheckState = CheckState.Checked Then
                    ' Items are cleared first so repeated clicks replace the list rather than grow
                    ' it.
                    ChordsDJList1.Items.Clear()
                    ' GetFiles returns every file under the folder and all its subfolders that
                    ' matches any of the three patterns. The whole result is gathered before the
                    ' loop starts, so a large tree blocks the form until the search ends.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList1.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    ' If this folder does not exist, it is skipped and the desktop search still runs.
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        ' The paths are appended after the My Music paths, so list order follows
                        ' the search order: My Music first, then C:\CmMusic, then the Desktop.
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList1.Items.Add(foundFile)
                        Next
                    End If

                    ' Items.Add does not check for duplicates, so a file reached through two of
                    ' the searched roots appears twice.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList1.Items.Add(foundFile)
                    Next
                    ' Clear resets SelectedIndex to -1, so this test is always true here. If the
                    ' three searches found no files, no track is selected.
                    If ChordsDJList1.SelectedIndex = CInt("-1") Then
                        If ChordsDJList1.Items.Count > 0 Then
                            ' The string "0" is converted to the integer 0, which selects the
                            ' first path found. With My Music searched first, that is its first
                            ' match whenever it has one.
                            ChordsDJList1.SelectedIndex = "0"
                        End If
                    End If
                    ' FormatNumber with zero decimals gives the count grouped by the current
                    ' culture, for example 1234 as "1,234" in en-US. This applies to panel 1 only.
                    TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count()), 0)

                End If
            End If
            ' Same steps as panel 1, applied to ChordsDJList2, SoptionP2 and TCount2.
            If ViewReprod2.CheckState = CheckState.Checked Then
                If SoptionP2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList2.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList2.Items.Add(foundFile)
                        Next
                    End If
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList2.Items.Add(foundFile)
                    Next
                    If ChordsDJList2.SelectedIndex = CInt("-1") Then
                        If ChordsDJList2.Items.Count > 0 Then
                            ChordsDJList2.SelectedIndex = "0"
                        End If
                    End If
                    ' Unlike panel 1, the count is assigned directly and converted to plain
                    ' digits, so 1234 shows as "1234" with no grouping.
                    TCount2.Text = ChordsDJList2.Items.Count()

                End If
            End If
            ' Same steps for panel 3. If an error stopped an earlier block, this block does not
            ' run.
            If ViewReprod3.CheckState = CheckState.Checked Then
                If SoptionP3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList3.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList3.Items.Add(foundFile)
                        Next
                    End If
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList3.Items.Add(foundFile)
                    Next
                    If ChordsDJList3.SelectedIndex = CInt("-1") Then
                        If ChordsDJList3.Items.Count > 0 Then
                            ChordsDJList3.SelectedIndex = "0"
                        End If
                    End If
                    TCount3.Text = ChordsDJList3.Items.Count()

                End If
            End If
            ' Same steps for panel 4, with ChordsDJList4 and TCount4.
            If ViewReprod4.CheckState = CheckState.Checked Then
                If SoptionP4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList4.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList4.Items.Add(foundFile)
                        Next
                    End If
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList4.Items.Add(foundFile)
                    Next
                    If ChordsDJList4.SelectedIndex = CInt("-1") Then
                        If ChordsDJList4.Items.Count > 0 Then
                            ChordsDJList4.SelectedIndex = "0"
                        End If
                    End If
                    TCount4.Text = ChordsDJList4.Items.Count()

                End If
            End If
            ' Same steps for panel 5; its list and count change only when ViewReprod5 and
            ' SoptionP5 are both checked.
            If ViewReprod5.CheckState = CheckState.Checked Then
                If SoptionP5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList5.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList5.Items.Add(foundFile)
                        Next
                    End If
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList5.Items.Add(foundFile)
                    Next
                    If ChordsDJList5.SelectedIndex = CInt("-1") Then
                        If ChordsDJList5.Items.Count > 0 Then
                            ChordsDJList5.SelectedIndex = "0"
                        End If
                    End If
                    TCount5.Text = ChordsDJList5.Items.Count()

                End If
            End If
            ' Same steps for panel 6, with ChordsDJList6 and TCount6.
            If ViewReprod6.CheckState = CheckState.Checked Then
                If SoptionP6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList6.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList6.Items.Add(foundFile)
                        Next
                    End If
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList6.Items.Add(foundFile)
                    Next
                    If ChordsDJList6.SelectedIndex = CInt("-1") Then
                        If ChordsDJList6.Items.Count > 0 Then
                            ChordsDJList6.SelectedIndex = "0"
                        End If
                    End If
                    TCount6.Text = ChordsDJList6.Items.Count()

                End If
            End If
            ' Same steps for panel 7, with ChordsDJList7 and TCount7.
            If ViewReprod7.CheckState = CheckState.Checked Then
                If SoptionP7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList7.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList7.Items.Add(foundFile)
                        Next
                    End If
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList7.Items.Add(foundFile)
                    Next
                    If ChordsDJList7.SelectedIndex = CInt("-1") Then
                        If ChordsDJList7.Items.Count > 0 Then
                            ChordsDJList7.SelectedIndex = "0"
                        End If
                    End If
                    TCount7.Text = ChordsDJList7.Items.Count()

                End If
            End If
            ' Panel 8 is handled last, so an exception in any earlier block leaves this list and
            ' its count unchanged.
            If ViewReprod8.CheckState = CheckState.Checked Then
                If SoptionP8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList8.Items.Add(foundFile)
                    Next
                    'Folder
                    Dim path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(path) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                            ChordsDJList8.Items.Add(foundFile)
                        Next
                    End If
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList8.Items.Add(foundFile)
                    Next
                    ' As in the other blocks, the preceding Clear makes this index -1. With no
                    ' files found, nothing is selected and the count shows 0.
                    If ChordsDJList8.SelectedIndex = CInt("-1") Then
                        If ChordsDJList8.Items.Count > 0 Then
                            ChordsDJList8.SelectedIndex = "0"
                        End If
                    End If
                    ' The count reflects every entry added, including any duplicates from
                    ' overlapping roots.
                    TCount8.Text = ChordsDJList8.Items.Count()

                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
End Class

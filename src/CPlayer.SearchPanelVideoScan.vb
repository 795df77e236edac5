Imports AxWMPLib
Imports Microsoft
Imports Microsoft.Win32
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Media

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every ticked list is rebuilt from a fresh disk scan of the same four folders. With no file
    ''' changes in between, all ticked lists end up identical. Eight ticked boxes mean eight full
    ''' recursive scans, all run on the UI thread, so the form does not respond until the last one
    ''' finishes.
    ''' </summary>
    Public Sub videosearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles videosearch.Click
        ' Any exception stops the whole handler at the point it is thrown. The Catch does nothing,
        ' so no message appears. The list being filled keeps whatever was added before the throw,
        ' without a selection or count update. Lists further down are not touched.
        Try
            Dim directorio2 As String
            Dim directorio4 As String
            Dim directorio5 As String
            Dim directorio6 As String
            Dim directorio7 As String
            Dim directorio8 As String
            Dim directorio10 As String
            Dim directorio11 As String
            Dim directorio12 As String
            Dim directorio13 As String
            Dim directorio14 As String
            Dim directorio15 As String
            Dim directorio18 As String
            Dim directorio19 As String
            Dim directorio20 As String
            Dim directorio21 As String
            Dim directorio22 As String
            Dim directorio23 As String
            Dim directorio24 As String
            Dim directorio25 As String
            ' -------------------------------------------------------------------------------------------
            If SoptionP1.CheckState = CheckState.Checked Then
                ' The list is cleared first, so each click replaces the entries instead of
                ' appending to them.
                ChordsDJList1.Items.Clear()
                ' GetFiles returns full paths and recurses into every subfolder. A subfolder the
                ' user cannot read throws and ends the handler. The extension patterns are shared
                ' by all four scans in every block.
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio2 = foundFiles
                    ChordsDJList1.Items.Add(directorio2)
                Next
                ' Folders are added in a fixed order: Pictures, Music, Desktop, then C:\CmMusic.
                ' The entry selected afterwards therefore comes from the earliest folder that
                ' holds a match.
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio4 = foundFiles
                    ChordsDJList1.Items.Add(directorio4)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio5 = foundFiles
                    ChordsDJList1.Items.Add(directorio5)
                Next
                ' This folder path is fixed and is searched only when it exists. Without it the
                ' list holds the other three folders' files, and the selection, count and later
                ' blocks still follow.
                Dim directorio9999 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9999) Then
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(directorio9999, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio25 = foundFiles
                    ChordsDJList1.Items.Add(directorio25)
                Next
                End If
                ' Setting SelectedIndex on an empty list throws ArgumentOutOfRangeException, which
                ' would end the handler, so the guard is needed. The string "0" is converted to
                ' the integer 0 by implicit conversion.
                If ChordsDJList1.Items.Count > 0 Then ChordsDJList1.SelectedIndex = "0"
                ' Only this label goes through FormatNumber with no decimals, which inserts the
                ' culture's digit grouping. For example, 1234 files show as "1,234" here but as
                ' "1234" on the other labels.
                TCount.Text = FormatNumber(ChordsDJList1.Items.Count.ToString, 0)
            End If
            ' -------------------------------------------------------------------------------------------
            If SoptionP2.CheckState = CheckState.Checked Then
                ' Same steps as list 1, using its own variables. Any change to folders or patterns
                ' has to be repeated in all eight blocks.
                ChordsDJList2.Items.Clear()
                For Each archivos As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio6 = archivos
                    ChordsDJList2.Items.Add(directorio6)
                Next
                For Each archivos As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio7 = archivos
                    ChordsDJList2.Items.Add(directorio7)
                Next
                For Each archivos As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio8 = archivos
                    ChordsDJList2.Items.Add(directorio8)
                Next
                ' Same fixed folder as list 1, skipped in the same way when it is missing.
                Dim directorio9998 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9998) Then
                For Each archivos As String In My.Computer.FileSystem.GetFiles(directorio9998, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio24 = archivos
                    ChordsDJList2.Items.Add(directorio24)
                Next
                End If
                ' The guard is required because an empty result would otherwise throw on
                ' SelectedIndex.
                If ChordsDJList2.Items.Count > 0 Then ChordsDJList2.SelectedIndex = "0"
                ' Plain ToString with no grouping, unlike list 1.
                TCount2.Text = ChordsDJList2.Items.Count.ToString
            End If
            ' -------------------------------------------------------------------------------------------
            If SoptionP3.CheckState = CheckState.Checked Then
                ' Same steps as lists 1 and 2. The result depends only on the disk, not on the
                ' other lists.
                ChordsDJList3.Items.Clear()
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio10 = foundFiles
                    ChordsDJList3.Items.Add(directorio10)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio11 = foundFiles
                    ChordsDJList3.Items.Add(directorio11)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio12 = foundFiles
                    ChordsDJList3.Items.Add(directorio12)
                Next
                Dim directorio9997 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9997) Then
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(directorio9997, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio23 = foundFiles
                    ChordsDJList3.Items.Add(directorio23)
                Next
                End If
                If ChordsDJList3.Items.Count > 0 Then ChordsDJList3.SelectedIndex = "0"
                TCount3.Text = ChordsDJList3.Items.Count.ToString
            End If
            ' -------------------------------------------------------------------------------------------
            If SoptionP4.CheckState = CheckState.Checked Then
                ' Same steps as list 1.
                ChordsDJList4.Items.Clear()
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio13 = foundFiles
                    ChordsDJList4.Items.Add(directorio13)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio14 = foundFiles
                    ChordsDJList4.Items.Add(directorio14)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio15 = foundFiles
                    ChordsDJList4.Items.Add(directorio15)
                Next
                Dim directorio9996 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9996) Then
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(directorio9996, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio22 = foundFiles
                    ChordsDJList4.Items.Add(directorio22)
                Next
                End If
                If ChordsDJList4.Items.Count > 0 Then ChordsDJList4.SelectedIndex = "0"
                TCount4.Text = ChordsDJList4.Items.Count.ToString
            End If
            ' -------------------------------------------------------------------------------------------
            If SoptionP5.CheckState = CheckState.Checked Then
                ' Same steps as list 1.
                ChordsDJList5.Items.Clear()
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio18 = foundFiles
                    ChordsDJList5.Items.Add(directorio18)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio19 = foundFiles
                    ChordsDJList5.Items.Add(directorio19)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio20 = foundFiles
                    ChordsDJList5.Items.Add(directorio20)
                Next
                Dim directorio9995 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9995) Then
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(directorio9995, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    directorio21 = foundFiles
                    ChordsDJList5.Items.Add(directorio21)
                Next
                End If
                If ChordsDJList5.Items.Count > 0 Then ChordsDJList5.SelectedIndex = "0"
                TCount5.Text = ChordsDJList5.Items.Count.ToString
            End If
            ' -----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
            If SoptionP6.CheckState = CheckState.Checked Then
                ' From here on, each path goes through a loop-local variable declared inside the
                ' loop. The added items are the same as in the blocks above.
                ChordsDJList6.Items.Clear()
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio As String : directorio = foundFiles
                    ChordsDJList6.Items.Add(directorio)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio1 As String : directorio1 = foundFiles
                    ChordsDJList6.Items.Add(directorio1)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio26 As String : directorio26 = foundFiles
                    ChordsDJList6.Items.Add(directorio26)
                Next
                Dim directorio9994 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9994) Then
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(directorio9994, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio27 As String : directorio27 = foundFiles
                    ChordsDJList6.Items.Add(directorio27)
                Next
                End If
                If ChordsDJList6.Items.Count > 0 Then ChordsDJList6.SelectedIndex = "0"
                TCount6.Text = ChordsDJList6.Items.Count.ToString
            End If
            ' -----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
            If SoptionP7.CheckState = CheckState.Checked Then
                ' Same steps as list 6.
                ChordsDJList7.Items.Clear()
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio28 As String : directorio28 = foundFiles
                    ChordsDJList7.Items.Add(directorio28)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio29 As String : directorio29 = foundFiles
                    ChordsDJList7.Items.Add(directorio29)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio9 As String : directorio9 = foundFiles
                    ChordsDJList7.Items.Add(directorio9)
                Next
                Dim directorio9993 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9993) Then
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(directorio9993, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio30 As String : directorio30 = foundFiles
                    ChordsDJList7.Items.Add(directorio30)
                Next
                End If
                If ChordsDJList7.Items.Count > 0 Then ChordsDJList7.SelectedIndex = "0"
                TCount7.Text = ChordsDJList7.Items.Count.ToString
            End If
            ' -----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
            If SoptionP8.CheckState = CheckState.Checked Then
                ' Last block. It runs only if no earlier ticked block threw.
                ChordsDJList8.Items.Clear()
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio31 As String : directorio31 = foundFiles
                    ChordsDJList8.Items.Add(directorio31)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio32 As String : directorio32 = foundFiles
                    ChordsDJList8.Items.Add(directorio32)
                Next
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio33 As String : directorio33 = foundFiles
                    ChordsDJList8.Items.Add(directorio33)
                Next
                Dim directorio9992 As String = "C:\" + "CmMusic"
                If My.Computer.FileSystem.DirectoryExists(directorio9992) Then
                For Each foundFiles As String In My.Computer.FileSystem.GetFiles(directorio9992, FileIO.SearchOption.SearchAllSubDirectories, "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    Dim directorio34 As String : directorio34 = foundFiles
                    ChordsDJList8.Items.Add(directorio34)
                Next
                End If
                ' The guard is needed because an empty result would otherwise throw on
                ' SelectedIndex.
                If ChordsDJList8.Items.Count > 0 Then ChordsDJList8.SelectedIndex = "0"
                TCount8.Text = ChordsDJList8.Items.Count.ToString
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

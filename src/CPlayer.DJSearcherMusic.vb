' Fills one of eight Auto DJ list boxes with audio file paths when the search button is clicked.
' The check box must be fully checked and the selector text must be a digit from 1 to 8, and that
' digit picks both the list box and its count label. For the chosen list, files ending in mp3, wma
' or wav are collected recursively from the user's Music folder, then from the Desktop, then from
' C:\CmMusic if that folder exists, and are appended in that order. Afterwards the first entry is
' selected if nothing was selected, and the label shows the list's item count. Option Compare Text
' makes the string comparisons in this file case-insensitive.
Option Compare Text
Option Explicit On

#Region " Compiler options & Imports "

Imports System.Drawing.Drawing2D
Imports System.IO


#End Region

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region " AUTO DJ Control "

    ''' <summary>
    ''' Runs on the UI thread, so the form does not respond until every directory walk for the
    ''' chosen list has finished.
    ''' </summary>
    Private Sub SearchAndPlay_Click(sender As Object, e As EventArgs) Handles SearchAndPlayMusic.Click

        ' Any exception ends the handler with a message. A list keeps whatever was added before the
        ' failure, and its selection and count label are not updated.
        Try

            ' =========================== AUTO DJ list 1 ============================

            If AutoDJactnsChk.CheckState = CheckState.Checked And PlayerAutDJSel.Text <> "" Then

                ' The eight blocks below are separate If statements rather than ElseIf, but the
                ' selector holds one value, so at most one of them runs. Any other non-empty text,
                ' such as 9 or a letter, passes the outer check and does nothing, with no message.
                If PlayerAutDJSel.Text = "1" Then

                    ' GetFiles builds the whole recursive result before the loop starts. The three
                    ' patterns are alternatives, so a file that matches any of them is returned
                    ' once for this root.
                    For Each MP3list1 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                        ' The list is not cleared first, so a second click appends another full
                        ' set of the same paths after the existing ones.
                        ChordsDJList1.Items.Add(MP3list1)

                    Next

                    ' The Desktop is searched after Music, so its files follow the Music files in
                    ' the list. Neither special folder is checked for existence before the search.
                    For Each MP3DJ11 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                        ChordsDJList1.Items.Add(MP3DJ11)

                    Next

                    ' Only this fixed folder is treated as optional. Checking that it exists first
                    ' means a missing folder adds nothing instead of raising an error.
                    Dim DJ12lpath As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(DJ12lpath) Then
                        For Each MP3DJ12 As String In My.Computer.FileSystem.GetFiles(DJ12lpath, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList1.Items.Add(MP3DJ12)

                        Next
                    End If

                    ' A selection left from an earlier click is kept. The index moves to the first
                    ' item only when nothing is selected. The string literals are converted to
                    ' numbers because SelectedIndex is an Integer.
                    If ChordsDJList1.SelectedIndex = "-1" AndAlso ChordsDJList1.Items.Count > 0 Then

                        ' Only reached when the list holds at least one file.
                        ChordsDJList1.SelectedIndex = "0"

                    End If

                    ' FormatNumber with zero decimals adds group separators from the current
                    ' culture. Under en-US settings, 1234 items show as 1,234 and 12 items show as
                    ' 12. The other seven labels receive the raw count, so 1234 shows as 1234.
                    TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)

                End If

                ' =========================== AUTO DJ list 2 ============================

                If PlayerAutDJSel.Text = "2" Then

                    ' List 2 repeats list 1's three searches in the same order, writing into
                    ' ChordsDJList2 and TCount2.
                    For Each MP3Dj21 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList2.Items.Add(MP3Dj21)

                    Next

                    For Each MP3Dj22 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList2.Items.Add(MP3Dj22)
                    Next

                    Dim DJ23path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(DJ23path) Then
                        For Each MP3DJ23 As String In My.Computer.FileSystem.GetFiles(DJ23path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList2.Items.Add(MP3DJ23)

                        Next
                    End If

                    ' Same rule as list 1: an earlier selection survives, otherwise index 0 is
                    ' chosen when at least one path is present.
                    If ChordsDJList2.SelectedIndex = "-1" AndAlso ChordsDJList2.Items.Count > 0 Then

                        ChordsDJList2.SelectedIndex = "0"

                    End If

                    ' Assigning the Integer count to Text converts it without grouping. For
                    ' example, 1234 items show as 1234, unlike list 1's label.
                    TCount2.Text = ChordsDJList2.Items.Count

                End If

                ' =========================== AUTO DJ list 3 ============================

                If PlayerAutDJSel.Text = "3" Then

                    For Each MP3Dj31 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList3.Items.Add(MP3Dj31)

                    Next

                    For Each MP3Dj32 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList3.Items.Add(MP3Dj32)
                    Next

                    Dim DJ33path As String = "C:\CmMusic"
                    ' A folder that exists but holds no matching files adds nothing and raises no
                    ' error.
                    If My.Computer.FileSystem.DirectoryExists(DJ33path) Then
                        For Each MP3DJ33 As String In My.Computer.FileSystem.GetFiles(DJ33path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList3.Items.Add(MP3DJ33)

                        Next
                    End If

                    If ChordsDJList3.SelectedIndex = "-1" AndAlso ChordsDJList3.Items.Count > 0 Then

                        ChordsDJList3.SelectedIndex = "0"

                    End If

                    ' The count covers every item in the list, including entries left from earlier
                    ' clicks, not only those found by this search. If the list is still empty, the
                    ' label shows 0 and no item is selected.
                    TCount3.Text = ChordsDJList3.Items.Count

                End If


                ' =========================== AUTO DJ list 4 ============================

                If PlayerAutDJSel.Text = "4" Then

                    For Each MP3Dj41 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList4.Items.Add(MP3Dj41)

                    Next

                    For Each MP3Dj42 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList4.Items.Add(MP3Dj42)
                    Next

                    Dim DJ43path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(DJ43path) Then
                        For Each MP3DJ43 As String In My.Computer.FileSystem.GetFiles(DJ43path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList4.Items.Add(MP3DJ43)

                        Next
                    End If

                    If ChordsDJList4.SelectedIndex = "-1" AndAlso ChordsDJList4.Items.Count > 0 Then

                        ChordsDJList4.SelectedIndex = "0"

                    End If

                    ' Only the label belonging to this list changes. The other seven labels keep
                    ' whatever they showed before.
                    TCount4.Text = ChordsDJList4.Items.Count

                End If

                ' =========================== AUTO DJ list 5 ============================

                If PlayerAutDJSel.Text = "5" Then

                    For Each MP3Dj51 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList5.Items.Add(MP3Dj51)

                    Next

                    For Each MP3Dj52 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList5.Items.Add(MP3Dj52)
                    Next

                    Dim DJ53path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(DJ53path) Then
                        For Each MP3DJ53 As String In My.Computer.FileSystem.GetFiles(DJ53path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList5.Items.Add(MP3DJ53)

                        Next
                    End If

                    If ChordsDJList5.SelectedIndex = "-1" AndAlso ChordsDJList5.Items.Count > 0 Then

                        ChordsDJList5.SelectedIndex = "0"

                    End If

                    ' When two of the searched roots overlap on disk, a file under both is added
                    ' once per root.
                    TCount5.Text = ChordsDJList5.Items.Count

                End If

                ' =========================== AUTO DJ list 6 ============================

                If PlayerAutDJSel.Text = "6" Then

                    For Each MP3Dj61 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList6.Items.Add(MP3Dj61)

                    Next

                    For Each MP3Dj62 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList6.Items.Add(MP3Dj62)
                    Next
                    Dim DJ63path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(DJ63path) Then
                        For Each MP3DJ63 As String In My.Computer.FileSystem.GetFiles(DJ63path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList6.Items.Add(MP3DJ63)

                        Next
                    End If

                    If ChordsDJList6.SelectedIndex = "-1" AndAlso ChordsDJList6.Items.Count > 0 Then

                        ChordsDJList6.SelectedIndex = "0"

                    End If

                    ' The label is updated only after the searches and the selection step
                    ' complete. An exception raised earlier leaves the label's previous text in
                    ' place.
                    TCount6.Text = ChordsDJList6.Items.Count

                End If

                ' =========================== AUTO DJ list 7 ============================

                If PlayerAutDJSel.Text = "7" Then

                    For Each MP3Dj71 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList7.Items.Add(MP3Dj71)

                    Next

                    For Each MP3Dj72 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList7.Items.Add(MP3Dj72)
                    Next
                    Dim DJ73path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(DJ73path) Then
                        For Each MP3DJ73 As String In My.Computer.FileSystem.GetFiles(DJ73path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList7.Items.Add(MP3DJ73)

                        Next
                    End If

                    If ChordsDJList7.SelectedIndex = "-1" AndAlso ChordsDJList7.Items.Count > 0 Then

                        ChordsDJList7.SelectedIndex = "0"

                    End If

                    ' Selecting index 0 happens after all three roots are read, so the selected
                    ' item is the first Music file if there is one, otherwise the first Desktop
                    ' file, otherwise the first C:\CmMusic file.
                    TCount7.Text = ChordsDJList7.Items.Count

                End If


                ' =========================== AUTO DJ list 8 ============================

                If PlayerAutDJSel.Text = "8" Then

                    For Each MP3Dj81 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList8.Items.Add(MP3Dj81)

                    Next

                    For Each MP3Dj82 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")
                        ChordsDJList8.Items.Add(MP3Dj82)
                    Next
                    Dim DJ83path As String = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(DJ83path) Then
                        For Each MP3DJ83 As String In My.Computer.FileSystem.GetFiles(DJ83path, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav")

                            ChordsDJList8.Items.Add(MP3DJ83)

                        Next
                    End If

                    If ChordsDJList8.SelectedIndex = "-1" AndAlso ChordsDJList8.Items.Count > 0 Then

                        ChordsDJList8.SelectedIndex = "0"

                    End If

                    ' This is the last of the eight blocks. After it, control leaves the outer If,
                    ' so the warning below is never shown for selector values outside 1 to 8.
                    TCount8.Text = ChordsDJList8.Items.Count

                End If

            Else
                ' Shown when the check box is unchecked or indeterminate, or when the selector
                ' text is empty. Nothing is searched in that case. Text made only of spaces counts
                ' as non-empty and does not reach this branch.
                MsgBox("Activate and enter a Player Option" & vbCr & "Activar y entrar una Opción de Reproductor", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch ex As Exception
            ' The exception message follows a blank line, so the specific reason appears under the
            ' two-language summary.
            MsgBox("The search could not finish." & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

#End Region


End Class

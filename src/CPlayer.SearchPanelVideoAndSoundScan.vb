' Handles several buttons of the player form: a media scan that refills up to eight playlists from
' the user's folders, closing a functions panel, opening and closing two player windows, and
' picking the text color of the first playlist. The scan is the main path. Playlist N is refreshed
' only when both its ViewReprodN and SoptionPN boxes are checked. Each refresh clears
' ChordsDJListN, appends full file paths, selects the first entry and writes the entry count into
' TCountN. Option Compare Text makes plain string comparisons in this file case-insensitive.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs eight identical blocks, one per playlist, in order 1 to 8; a block whose two boxes are
    ''' not both checked is skipped and its list is left as it was. The whole method sits in one Try
    ''' with an empty Catch, so an exception in any block silently ends the method, for example a
    ''' folder that cannot be read during a recursive search. The list being filled then keeps
    ''' whatever was added so far, and the later playlists are not touched.
    ''' </summary>
    Private Sub SrchVidAndSound_Click(sender As Object, e As EventArgs) Handles SrchVidAndSound.Click


        Try

            If ViewReprod1.CheckState = CheckState.Checked AndAlso SoptionP1.CheckState = CheckState.Checked Then

                Dim myDir As String
                Dim myJDir As String
                Dim myVDir As String

                ' Clearing first makes a repeat click replace the list instead of appending the
                ' same paths a second time.
                ChordsDJList1.Items.Clear()

                ' The 3 is SearchOption.SearchAllSubDirectories, so every subfolder of My Music is
                ' searched too. A file matching any of the eight patterns is returned as a full
                ' path. The three sources are always added in the order My Music, C:\CmMusic,
                ' Desktop, and that is the order of the list.
                For Each myDir In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList1.Items.Add(myDir)

                Next myDir

                ' Unlike the two special folders, this path is fixed and may be absent, so it is
                ' the only source guarded by an existence check.
                Dim musicFolder As String = "C:\CmMusic"

                ' This fixed folder is searched only when it exists. Without it the list holds
                ' the music-folder and desktop entries, and playlists 2 to 8 still follow.
                If My.Computer.FileSystem.DirectoryExists(musicFolder) Then
                ' Also searched recursively; its files land after all My Music entries and before
                ' the Desktop ones.
                For Each myJDir In My.Computer.FileSystem.GetFiles _
    (musicFolder, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList1.Items.Add(myJDir)

                Next myJDir
                End If

                ' The Desktop is searched last and also recursively, so media files in any of its
                ' subfolders are listed as well.
                For Each myVDir In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList1.Items.Add(myVDir)

                Next myVDir

                ' The string "-1" is converted to a number before the compare, so this is a plain
                ' test for no selection. If all three searches found nothing, the list is empty
                ' and is left with no selection.
                If ChordsDJList1.SelectedIndex = "-1" AndAlso ChordsDJList1.Items.Count > 0 Then

                    ' The string is converted to the number 0, so the first path becomes the
                    ' selected entry; that path comes from My Music whenever that folder had
                    ' matches.
                    ChordsDJList1.SelectedIndex = "0"

                End If

                ' FormatNumber with 0 decimals shows the count with the digit grouping of the
                ' current culture, e.g. 1234 items give "1,234" under an English culture. The
                ' other seven counters take the Integer directly and would show "1234".
                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)

            End If

            ' Repeats the playlist 1 block with its own controls (ViewReprod2, SoptionP2,
            ' ChordsDJList2, TCount2). Blocks 3 to 8 follow the same pattern, so a change to the
            ' searched folders or patterns has to be made in all eight.
            If ViewReprod2.CheckState = CheckState.Checked AndAlso SoptionP2.CheckState = CheckState.Checked Then

                Dim myDir2 As String
                Dim myJDir2 As String
                Dim myVDir2 As String

                ChordsDJList2.Items.Clear()

                For Each myDir2 In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList2.Items.Add(myDir2)

                Next myDir2

                Dim musicFolder2 As String = "C:\CmMusic"

                ' Each block checks for the folder again on its own; nothing from the earlier
                ' blocks is carried over.
                If My.Computer.FileSystem.DirectoryExists(musicFolder2) Then
                For Each myJDir2 In My.Computer.FileSystem.GetFiles _
    (musicFolder2, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList2.Items.Add(myJDir2)

                Next myJDir2
                End If

                For Each myVDir2 In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList2.Items.Add(myVDir2)

                Next myVDir2

                If ChordsDJList2.SelectedIndex = "-1" AndAlso ChordsDJList2.Items.Count > 0 Then

                    ChordsDJList2.SelectedIndex = "0"

                End If

                ' The Integer count is converted implicitly to text, without the digit grouping
                ' used for TCount.
                TCount2.Text = ChordsDJList2.Items.Count

            End If

            If ViewReprod3.CheckState = CheckState.Checked AndAlso SoptionP3.CheckState = CheckState.Checked Then

                Dim myDir3 As String
                Dim myJDir3 As String
                Dim myVDir3 As String

                ChordsDJList3.Items.Clear()

                For Each myDir3 In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList3.Items.Add(myDir3)

                Next myDir3

                Dim musicFolder3 As String = "C:\CmMusic"

                If My.Computer.FileSystem.DirectoryExists(musicFolder3) Then
                For Each myJDir3 In My.Computer.FileSystem.GetFiles _
    (musicFolder3, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList3.Items.Add(myJDir3)

                Next myJDir3
                End If

                For Each myVDir3 In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList3.Items.Add(myVDir3)

                Next myVDir3

                If ChordsDJList3.SelectedIndex = "-1" AndAlso ChordsDJList3.Items.Count > 0 Then

                    ChordsDJList3.SelectedIndex = "0"

                End If

                TCount3.Text = ChordsDJList3.Items.Count

            End If

            If ViewReprod4.CheckState = CheckState.Checked AndAlso SoptionP4.CheckState = CheckState.Checked Then

                Dim myDir4 As String
                Dim myJDir4 As String
                Dim myVDir4 As String

                ChordsDJList4.Items.Clear()

                For Each myDir4 In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList4.Items.Add(myDir4)

                Next myDir4

                Dim musicFolder4 As String = "C:\CmMusic"

                If My.Computer.FileSystem.DirectoryExists(musicFolder4) Then
                For Each myJDir4 In My.Computer.FileSystem.GetFiles _
    (musicFolder4, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList4.Items.Add(myJDir4)

                Next myJDir4
                End If

                For Each myVDir4 In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList4.Items.Add(myVDir4)

                Next myVDir4

                If ChordsDJList4.SelectedIndex = "-1" AndAlso ChordsDJList4.Items.Count > 0 Then

                    ChordsDJList4.SelectedIndex = "0"

                End If

                TCount4.Text = ChordsDJList4.Items.Count

            End If

            If ViewReprod5.CheckState = CheckState.Checked AndAlso SoptionP5.CheckState = CheckState.Checked Then
                Dim myDir5 As String
                Dim myJDir5 As String
                Dim myVDir5 As String

                ChordsDJList5.Items.Clear()

                For Each myDir5 In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList5.Items.Add(myDir5)

                Next myDir5

                Dim musicFolder5 As String = "C:\CmMusic"

                If My.Computer.FileSystem.DirectoryExists(musicFolder5) Then
                For Each myJDir5 In My.Computer.FileSystem.GetFiles _
    (musicFolder5, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList5.Items.Add(myJDir5)

                Next myJDir5
                End If

                For Each myVDir5 In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList5.Items.Add(myVDir5)

                Next myVDir5

                If ChordsDJList5.SelectedIndex = "-1" AndAlso ChordsDJList5.Items.Count > 0 Then

                    ChordsDJList5.SelectedIndex = "0"

                End If

                TCount5.Text = ChordsDJList5.Items.Count
            End If

            If ViewReprod6.CheckState = CheckState.Checked AndAlso SoptionP6.CheckState = CheckState.Checked Then

                Dim myDir6 As String
                Dim myJDir6 As String
                Dim myVDir6 As String

                ChordsDJList6.Items.Clear()

                For Each myDir6 In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList6.Items.Add(myDir6)

                Next myDir6

                Dim musicFolder6 As String = "C:\CmMusic"

                If My.Computer.FileSystem.DirectoryExists(musicFolder6) Then
                For Each myJDir6 In My.Computer.FileSystem.GetFiles _
    (musicFolder6, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList6.Items.Add(myJDir6)

                Next myJDir6
                End If

                For Each myVDir6 In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList6.Items.Add(myVDir6)

                Next myVDir6

                If ChordsDJList6.SelectedIndex = "-1" AndAlso ChordsDJList6.Items.Count > 0 Then

                    ChordsDJList6.SelectedIndex = "0"

                End If

                TCount6.Text = ChordsDJList6.Items.Count

            End If

            If ViewReprod7.CheckState = CheckState.Checked AndAlso SoptionP7.CheckState = CheckState.Checked Then

                Dim myDir7 As String
                Dim myJDir7 As String
                Dim myVDir7 As String

                ChordsDJList7.Items.Clear()

                For Each myDir7 In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList7.Items.Add(myDir7)

                Next myDir7

                Dim musicFolder7 As String = "C:\CmMusic"

                If My.Computer.FileSystem.DirectoryExists(musicFolder7) Then
                For Each myJDir7 In My.Computer.FileSystem.GetFiles _
    (musicFolder7, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList7.Items.Add(myJDir7)

                Next myJDir7
                End If

                For Each myVDir7 In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList7.Items.Add(myVDir7)

                Next myVDir7

                If ChordsDJList7.SelectedIndex = "-1" AndAlso ChordsDJList7.Items.Count > 0 Then

                    ChordsDJList7.SelectedIndex = "0"

                End If

                TCount7.Text = ChordsDJList7.Items.Count

            End If

            ' Last block; because of the shared Try, it runs only if no earlier enabled block
            ' threw.
            If ViewReprod8.CheckState = CheckState.Checked AndAlso SoptionP8.CheckState = CheckState.Checked Then

                Dim myDir8 As String
                Dim myJDir8 As String
                Dim myVDir8 As String

                ChordsDJList8.Items.Clear()

                For Each myDir8 In My.Computer.FileSystem.GetFiles _
                    (My.Computer.FileSystem.SpecialDirectories.MyMusic, 3,
                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList8.Items.Add(myDir8)

                Next myDir8

                Dim musicFolder8 As String = "C:\CmMusic"

                If My.Computer.FileSystem.DirectoryExists(musicFolder8) Then
                For Each myJDir8 In My.Computer.FileSystem.GetFiles _
(musicFolder8, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList8.Items.Add(myJDir8)

                Next myJDir8
                End If

                For Each myVDir8 In My.Computer.FileSystem.GetFiles _
(My.Computer.FileSystem.SpecialDirectories.Desktop, 3, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList8.Items.Add(myVDir8)

                Next myVDir8

                If ChordsDJList8.SelectedIndex = "-1" AndAlso ChordsDJList8.Items.Count > 0 Then

                    ChordsDJList8.SelectedIndex = "0"

                End If

                TCount8.Text = ChordsDJList8.Items.Count

            End If

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Both the size and the visibility are cleared, so making the panel visible again without also
    ''' giving it a size would leave it at 0 by 0 pixels. Any exception here is ignored.
    ''' </summary>
    Private Sub GlobConFClose_Click(sender As Object, e As EventArgs) Handles GlobConFClose.Click
        Try
            GlobalfunctionsPanel.Size = New Size(0, 0)
            GlobalfunctionsPanel.Visible = False
        Catch

        End Try
    End Sub


    ''' <summary>
    ''' My.Forms.Player1 is the project's default instance of that form. It is created on first
    ''' access and created anew when the previous one was closed and disposed, so this button works
    ''' again after UnLplayerAppl1. Show on a form that is already open leaves it open.
    ''' </summary>
    Private Sub LplayerAppl1_Click(sender As Object, e As EventArgs) Handles LplayerAppl1.Click
        Try
            My.Forms.Player1.Show()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as LplayerAppl1, but for Player2; failures are ignored.
    ''' </summary>
    Private Sub LplayerAppl2_Click(sender As Object, e As EventArgs) Handles LplayerAppl2.Click
        Try
            My.Forms.Player2.Show()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Accessing My.Forms.Player1 creates an instance when none exists, so pressing this before the
    ''' player was opened creates a form only to close it.
    ''' </summary>
    Private Sub UnLplayerAppl1_Click(sender As Object, e As EventArgs) Handles UnLplayerAppl1.Click
        Try
            My.Forms.Player1.Close()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as UnLplayerAppl1, but for Player2; errors while closing are ignored.
    ''' </summary>
    Private Sub UnLplayerAppl2_Click(sender As Object, e As EventArgs) Handles UnLplayerAppl2.Click
        Try
            My.Forms.Player2.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick the text color of playlist 1 and keeps it across runs in
    ''' My.Settings.PlayListSz1, which this handler fills with a Color value. Any exception,
    ''' including one from saving the settings, is swallowed without a message.
    ''' </summary>
    Private Sub PlayerListSiz1_Click(sender As Object, e As EventArgs) Handles PlayerListSiz1.Click
        Try
            ' Cancel calls Reset, which returns the dialog's color and options to their defaults,
            ' so the next opening starts from black rather than from the last pick. The list's
            ' color and the stored setting stay as they were.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                ChordsDJList1.ForeColor = ColorDialog1.Color
                ' The list is recolored before the setting is stored and saved. If saving throws,
                ' the new color shows for this run but is not kept.
                My.Settings.PlayListSz1 = ColorDialog1.Color
                ' saves the setting
                My.Settings.Save()
                ' The confirmation is shown in English and Spanish; the two vbCr characters put a
                ' blank line between them.
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If

        Catch

        End Try


    End Sub

End Class

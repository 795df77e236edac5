' Fills ChordsDJList1 with the full paths of audio and video files found in a fixed set of
' folders, then selects the first entry and writes the entry count to TCount. The operating system
' name picks one of two branches that read the same sources in the same order and differ only in
' their wildcards: eight extensions when the name contains "XP", ten otherwise, adding m4a and
' mp4. Sources run Music, Desktop, C:\CmMusic, Desktop again, Pictures, then up to ten selection
' folders on E: and ten on F:. An exception anywhere ends the scan silently and keeps the entries
' added so far.
Imports Microsoft.VisualBasic.FileIO

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' crun6 takes no arguments and returns nothing. Its whole result is the contents of
    ''' ChordsDJList1, its selected index and the text of TCount. Each branch clears the list before
    ''' its first scan, so a second call rebuilds the list rather than appending to it. Two calls in
    ''' a row give the same entries if the folders did not change. Nothing is read from the list
    ''' before the clear, so entries or a selection made earlier are discarded.
    ''' </summary>
    Public Sub crun6()
        ' This folder is scanned recursively with My.Computer.FileSystem.GetFiles, which throws if
        ' the directory is missing. Both branches check it with DirectoryExists first, so without
        ' C:\CmMusic the later sources are still read.
        Dim oscs1 As String = "C:\CmMusic"
        ' Each of these locals holds the path of one selection folder, and it is read only inside
        ' the If block that assigns it. The numbers in the names do not follow the folder numbers,
        ' and the two branches pair them with different folders. For example, desk5 holds
        ' E:\CmMusic\PelneliaSelections1 in the XP branch but E:\CmMusic\PelneliaSelections8 in
        ' the other. A local whose folder is missing stays Nothing, and it is then never read.
        Dim desk5 As String
        Dim desk6 As String
        Dim desk3 As String
        Dim desk4 As String
        Dim mym As String
        Dim desk9 As String
        Dim desk7 As String
        Dim desk8 As String

        ' In this group, desk0, mym2 and desk19 are set only in the XP branch, while desk10,
        ' desk11, desk2, desk17 and desk18 are set in both. In the XP branch desk17 is assigned
        ' twice, for F: folders 5 and 9, and desk18 for F: folders 6 and 10. Each block assigns
        ' the local before reading it, so the reuse does not carry a path from one block into the
        ' next.
        Dim desk10 As String
        Dim desk11 As String
        Dim desk0 As String
        Dim desk2 As String
        Dim mym2 As String
        Dim desk19 As String
        Dim desk17 As String
        Dim desk18 As String

        ' desk20 and desk21 hold F: folders 7 and 8 in both branches.
        Dim desk20 As String
        Dim desk21 As String

        ' These five are assigned only in the non-XP branch: desk1 to E: folder 5, and desk12,
        ' desk14, desk15 and desk16 to F: folders 1 to 4. In that branch, F: folders 9 and 10 use
        ' desk23 and desk24, which are declared inside their own If blocks.
        Dim desk1 As String
        Dim desk12 As String
        Dim desk14 As String
        Dim desk15 As String
        Dim desk16 As String
        ' The Try covers both branches and the final selection and count steps, and its Catch is
        ' empty. Any exception jumps past every later source and past the TCount update, for
        ' example from a subfolder the recursive search cannot open. Worked case: if reading
        ' E:\CmMusic\PelneliaSelections3 throws, E: folders 4 to 10 and all of F: are skipped. The
        ' selection step is skipped too, and TCount keeps the text it had before the call.
        Try
            ' Contains is a case-sensitive substring test on the full operating system name.
            ' "Microsoft Windows XP Professional" takes the first branch. "Microsoft Windows 10
            ' Pro" has no "XP", so it takes the second branch, which adds the m4a and mp4
            ' wildcards. Any other name that contains the two capitals XP would also take the
            ' first branch.
            If My.Computer.Info.OSFullName.Contains("XP") Then

                ' GUI update:

                ChordsDJList1.Items.Clear()
                ' The list was just cleared, so files from the Music folder and all its subfolders
                ' always come first. My.Computer.FileSystem.GetFiles takes all eight wildcards in
                ' one call and returns full paths, so each entry is a complete path rather than a
                ' bare file name. Files are added one at a time, with no duplicate check.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ' Entries are the path strings themselves, and the Contains checks of the
                    ' second Desktop scan compare against this text.
                    ChordsDJList1.Items.Add(fileName)

                Next
                ' This first Desktop scan adds every match without looking at the list. It fixes
                ' which Desktop files are present before the second Desktop scan runs. Because the
                ' same wildcards and subfolder option are used both times, the second scan
                ' normally finds every file already listed.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ChordsDJList1.Items.Add(fileName)

                Next
                ' This is the fixed local folder from oscs1, searched recursively like the special
                ' folders. It needs no drive check, and it is read only when it exists.
                If My.Computer.FileSystem.DirectoryExists(oscs1) Then
                    For Each fileName In My.Computer.FileSystem.GetFiles(oscs1, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(fileName)

                    Next
                End If
                ' The Desktop is searched here a second time with the same wildcards as the
                ' earlier Desktop scan; files already listed by that scan are not added again.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ' Example: a Desktop holding a.mp3 and a subfolder with b.wav gives both
                    ' entries in the first scan and none here. Only a file that appears on the
                    ' Desktop between the two scans is added at this point, so it lands after the
                    ' C:\CmMusic entries rather than with the other Desktop files.
                    If Not ChordsDJList1.Items.Contains(fileName) Then ChordsDJList1.Items.Add(fileName)

                Next

                ' Pictures is searched with the same media wildcards, not with image types, so
                ' only audio and video files stored there are listed. There is no Contains check
                ' here. A file reachable from both Pictures and an earlier source, for example
                ' when one of these folders lies inside another, is listed twice.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList1.Items.Add(fileName)

                Next
                ' DirectoryExists on a drive root returns False when that drive letter is not
                ' present, so on a machine without E: the ten folder checks below are skipped as a
                ' group. In that case each inner check would also return False on its own. The
                ' outer test changes which calls run, but not which entries are added.
                If My.Computer.FileSystem.DirectoryExists("E:\") Then

                    ' Each selection folder is tested on its own, so gaps in the numbering are
                    ' allowed. With only Selections1 and Selections3 on E:, the first and third
                    ' blocks run, and the second is skipped without stopping the rest. Only
                    ' folders numbered 1 to 10 are tried, so a folder numbered 11 is never read.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections1") Then
                        ' Directory.GetFiles joins the returned file names to desk5, giving
                        ' entries such as E:\CmMusic\PelneliaSelections1\track.mp3.
                        desk5 = "E:\CmMusic\PelneliaSelections1"
                        ' Directory.GetFiles with only a path and pattern reads just the top level
                        ' of the folder. Subfolders inside a selection folder are never scanned,
                        ' unlike the recursive scans above. Each pattern ends at the extension, so a
                        ' renamed copy such as song.mp3.bak is not listed.
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mp3"))
                        ' Each call returns an array, possibly empty, and AddRange appends it in
                        ' one step, so an empty array adds nothing. The calls run one pattern at a
                        ' time, so a folder's entries are grouped by extension in this order: mp3,
                        ' wma, wav, mpeg1, mpg, avi, mpeg, wmv. Example: a folder holding z.mp3
                        ' and a.wav lists z.mp3 first, even though a.wav sorts earlier by name.
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.wav"))
                        ' This pattern matches only names ending in the mpeg1 extension.
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.avi"))
                        ' This pattern matches only names ending in .mpeg, so a name such as
                        ' clip.mpeg1 is added once, by the call above.
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.wmv"))
                    End If

                    ' E: folders are read strictly in number order, so after Pictures the list
                    ' holds all of folder 1's entries, then folder 2's, and so on. Example: 20
                    ' earlier entries take indexes 0 to 19. Three files in Selections1 take 20 to
                    ' 22, and four files in Selections2 then take 23 to 26.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections2") Then
                        desk6 = "E:\CmMusic\PelneliaSelections2"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.wmv"))
                    End If

                    ' This block runs after folders 1 and 2 whether or not they existed, because
                    ' none of the blocks depends on another.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections3") Then
                        desk3 = "E:\CmMusic\PelneliaSelections3"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections4") Then
                        desk4 = "E:\CmMusic\PelneliaSelections4"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.wmv"))
                    End If
                    ' mym is set and read only in this block, exactly like the desk locals, and it
                    ' holds E: folder 5 in this branch only.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections5") Then
                        mym = "E:\CmMusic\PelneliaSelections5"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym, "*.wmv"))
                    End If
                    ' The eight calls repeat in every block, and only the path changes. A change
                    ' to this branch's extension list has to be made in each of its twenty
                    ' selection blocks and also in its five recursive wildcard lists.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections6") Then
                        desk9 = "E:\CmMusic\PelneliaSelections6"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk9, "*.wmv"))
                    End If
                    ' The same file copied into two selection folders is listed twice, because the
                    ' paths differ. Only the second Desktop scan checks for entries already in the
                    ' list.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections7") Then
                        desk7 = "E:\CmMusic\PelneliaSelections7"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections8") Then
                        desk8 = "E:\CmMusic\PelneliaSelections8"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections9") Then
                        desk10 = "E:\CmMusic\PelneliaSelections9"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.wmv"))
                    End If
                    ' This is the last E: folder. After it, control goes to the F: check whatever
                    ' the E: results were.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections10") Then
                        desk11 = "E:\CmMusic\PelneliaSelections10"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.wmv"))
                    End If
                End If
                ' F: is handled exactly like E:, after all of E:. If E: is absent and F: is
                ' present, the F: entries follow the Pictures entries directly. A folder with the
                ' same name on both drives is read twice, and its files are listed twice, because
                ' the paths differ by drive letter.
                If My.Computer.FileSystem.DirectoryExists("F:\") Then

                    ' desk0 is used only here, for F: folder 1 in the XP branch.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections1") Then
                        desk0 = "F:\CmMusic\PelneliaSelections1"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk0, "*.wmv"))
                    End If

                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections2") Then
                        desk2 = "F:\CmMusic\PelneliaSelections2"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.wmv"))
                    End If

                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections3") Then
                        mym2 = "F:\CmMusic\PelneliaSelections3"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(mym2, "*.wmv"))
                    End If
                    ' desk19 is used only here.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections4") Then
                        desk19 = "F:\CmMusic\PelneliaSelections4"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk19, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections5") Then
                        desk17 = "F:\CmMusic\PelneliaSelections5"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections6") Then
                        desk18 = "F:\CmMusic\PelneliaSelections6"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections7") Then
                        desk20 = "F:\CmMusic\PelneliaSelections7"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections8") Then
                        desk21 = "F:\CmMusic\PelneliaSelections8"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.wmv"))
                    End If
                    ' desk17 was set to folder 5's path above. It is overwritten here before its
                    ' first read in this block, so folder 9 is read, not folder 5 again. Without
                    ' this assignment, folder 5's files would be added a second time under folder
                    ' 9's check.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections9") Then
                        desk17 = "F:\CmMusic\PelneliaSelections9"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wmv"))
                    End If
                    ' desk18 is overwritten here in the same way, replacing folder 6's path with
                    ' folder 10's before the ten calls of this block read it.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections10") Then
                        desk18 = "F:\CmMusic\PelneliaSelections10"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wmv"))
                    End If
                End If

                ' Both outcomes set the selection to the first entry, so the prior selection never
                ' matters. The string literals are converted to Integer here. On an empty list,
                ' no index is set, and TCount is still updated.
                If ChordsDJList1.Items.Count > 0 AndAlso ChordsDJList1.SelectedIndex = "-1" Then
                    ChordsDJList1.SelectedIndex = "0"
                ElseIf ChordsDJList1.Items.Count > 0 Then
                    ChordsDJList1.SelectedIndex = "0"
                End If


                ' The count is turned into a string, and FormatNumber turns it back into a number
                ' with no decimals and the digit grouping of the current regional settings. With
                ' 1234 entries under settings that group with commas, TCount shows 1,234. With an
                ' empty list it shows 0.
                TCount.Text = FormatNumber(CType(ChordsDJList1.Items.Count, String), 0)

            Else

                ' This branch clears the list too. From here on, every source and its order match
                ' the XP branch, so a change to one branch's sources usually has to be copied into
                ' the other.
                ChordsDJList1.Items.Clear()
                ' These ten wildcards put *.m4a and *.mp4 in front of the XP list. The same
                ' ten-item list is repeated in all five recursive calls of this branch.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.m4a", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList1.Items.Add(fileName)

                Next
                ' As in the XP branch, the first Desktop scan adds every match without a check.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.m4a", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ChordsDJList1.Items.Add(fileName)

                Next
                ' C:\CmMusic is scanned recursively here too, only when it exists. If it does not,
                ' the Desktop, Pictures and drive scans that follow are still read.
                If My.Computer.FileSystem.DirectoryExists(oscs1) Then
                For Each fileName In My.Computer.FileSystem.GetFiles(oscs1, FileIO.SearchOption.SearchAllSubDirectories, "*.m4a", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ChordsDJList1.Items.Add(fileName)

                Next
                End If
                ' As in the other branch, the Desktop is searched a second time at this point;
                ' files already listed by the first Desktop scan are not added again.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.m4a", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ' Example: a Desktop subfolder holding x.m4a gets it listed by the first scan.
                    ' Here it is found already present and skipped.
                    If Not ChordsDJList1.Items.Contains(fileName) Then ChordsDJList1.Items.Add(fileName)

                Next
                ' As in the XP branch, Pictures is searched with media wildcards and no duplicate
                ' check.
                For Each fileName In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.m4a", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")

                    ChordsDJList1.Items.Add(fileName)

                Next
                ' Without E:, all ten E: blocks of this branch are skipped together, and the F:
                ' check still runs.
                If My.Computer.FileSystem.DirectoryExists("E:\") Then

                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections1") Then
                        ' In this branch desk2 holds E: folder 1, while in the XP branch it holds
                        ' F: folder 2. The two branches never run in the same call, so the shared
                        ' local carries nothing from one to the other.
                        desk2 = "E:\CmMusic\PelneliaSelections1"
                        ' *.m4a and *.mp4 come first, so in each selection folder those files
                        ' are appended before the mp3 files. As in the XP branch, the mpeg1 and
                        ' mpeg patterns no longer overlap.
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk2, "*.wmv"))
                    End If

                    ' Each block in this branch makes ten GetFiles calls, so a present folder
                    ' costs ten directory reads even when it is empty. With all twenty selection
                    ' folders present, one call to this method makes 200 such reads.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections2") Then
                        desk4 = "E:\CmMusic\PelneliaSelections2"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk4, "*.wmv"))
                    End If

                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections3") Then
                        desk6 = "E:\CmMusic\PelneliaSelections3"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk6, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections4") Then
                        desk8 = "E:\CmMusic\PelneliaSelections4"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk8, "*.wmv"))
                    End If
                    ' desk1 is used only here.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections5") Then
                        desk1 = "E:\CmMusic\PelneliaSelections5"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk1, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections6") Then
                        desk7 = "E:\CmMusic\PelneliaSelections6"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk7, "*.wmv"))
                    End If
                    ' The path tested by DirectoryExists and the path assigned to the local are
                    ' written as two separate strings. A change to a folder name must be made in
                    ' both, or the check and the read refer to different folders. If the read
                    ' folder were then missing, GetFiles would throw, and the empty Catch would
                    ' end the whole scan.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections7") Then
                        desk3 = "E:\CmMusic\PelneliaSelections7"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk3, "*.wmv"))
                    End If
                    ' Here desk5 holds E: folder 8. In the XP branch it held E: folder 1.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections8") Then
                        desk5 = "E:\CmMusic\PelneliaSelections8"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk5, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections9") Then
                        desk10 = "E:\CmMusic\PelneliaSelections9"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk10, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections10") Then
                        desk11 = "E:\CmMusic\PelneliaSelections10"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk11, "*.wmv"))
                    End If
                End If
                ' F: follows E: here too, with ten calls per folder and the same gaps allowed in
                ' the numbering.
                If My.Computer.FileSystem.DirectoryExists("F:\") Then

                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections1") Then
                        desk12 = "F:\CmMusic\PelneliaSelections1"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk12, "*.wmv"))
                    End If

                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections2") Then
                        desk14 = "F:\CmMusic\PelneliaSelections2"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk14, "*.wmv"))
                    End If

                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections3") Then
                        desk15 = "F:\CmMusic\PelneliaSelections3"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk15, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections4") Then
                        desk16 = "F:\CmMusic\PelneliaSelections4"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk16, "*.wmv"))
                    End If
                    ' In this branch desk17 is assigned only once, for F: folder 5.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections5") Then
                        desk17 = "F:\CmMusic\PelneliaSelections5"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk17, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections6") Then
                        desk18 = "F:\CmMusic\PelneliaSelections6"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk18, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections7") Then
                        desk20 = "F:\CmMusic\PelneliaSelections7"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk20, "*.wmv"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections8") Then
                        desk21 = "F:\CmMusic\PelneliaSelections8"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk21, "*.wmv"))
                    End If
                    ' desk23 is declared inside this If, so it exists only within this block,
                    ' unlike the locals declared at the top. Folder 9 therefore does not reuse
                    ' desk17 as it does in the XP branch.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections9") Then
                        Dim desk23 As String = "F:\CmMusic\PelneliaSelections9"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk23, "*.wmv"))
                    End If
                    ' desk24 is likewise local to this block. F: folder 10 is the last source, and
                    ' after it only the selection and count steps remain.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections10") Then
                        Dim desk24 As String = "F:\CmMusic\PelneliaSelections10"
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.m4a"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.mp4"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.mp3"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.wma"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.wav"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.mpeg1"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.mpg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.avi"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.mpeg"))
                        ChordsDJList1.Items.AddRange(System.IO.Directory.GetFiles(desk24, "*.wmv"))
                    End If
                End If

                ' Index 0 is always selected, whether or not an entry was selected before. An
                ' empty list gets no index, and TCount is still written.
                If ChordsDJList1.Items.Count > 0 AndAlso ChordsDJList1.SelectedIndex = "-1" Then
                    ChordsDJList1.SelectedIndex = "0"
                ElseIf ChordsDJList1.Items.Count > 0 Then
                    ChordsDJList1.SelectedIndex = "0"
                End If


                ' The shown total is the number of list entries, not the number of distinct files.
                TCount.Text = FormatNumber(CType(ChordsDJList1.Items.Count, String), 0)

            End If

        Catch
        End Try
    End Sub
End Class

' Sets up the player window when it first loads. First it makes sure the music, picture and file
' folders exist on C:. If the E: and F: drives are present, it also makes ten numbered music
' folders on each. Next it either fills the lists from the text file named by My.Settings.LoadList
' or, when no file is saved, calls ReturnTextFromURL500. With a saved list, Scan.TransferGroupBox
' is filled, its items are copied into twenty PlayerControl lists, and each list gets a random
' selected entry. Finally the form becomes a borderless window with a black transparency key, most
' controls are hidden, the settings helpers run in a fixed order, and the window goes from
' minimized back to Normal.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. The body has two Try blocks that do not depend on each other.
    ''' A failure while creating folders is swallowed by the first block, and list loading and
    ''' window setup still run. The second block covers everything else, and its bare Catch ends the
    ''' method at the first exception with no message.
    ''' </summary>
    Public Sub CPlayer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Each folder is created only when it is missing, and the empty Then branches are the
            ' "already exists" case. Any failure, such as no write access to C:\, jumps to the
            ' empty Catch. The folders still to be made, including all of those on E: and F:, are
            ' then not attempted.
            If My.Computer.FileSystem.DirectoryExists("C:\CmMusic") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmMusic")
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\CmPictures") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmPictures")
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\CmFiles") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmFiles")
            End If
            ' The E: folders are made only when the drive root exists, so a machine without that
            ' drive skips this block instead of raising an error. CreateDirectory also builds
            ' missing parent folders, so the first call here creates E:\CmMusic as well.
            If My.Computer.FileSystem.DirectoryExists("E:\") Then

                ' The ten folders are numbered 1 to 10. An eleventh would need another
                ' check-and-create pair both here and in the F: block.
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections1") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections1")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections2") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections2")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections3") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections3")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections4") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections4")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections5") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections5")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections6") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections6")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections7") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections7")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections8") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections8")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections9") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections9")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\PelneliaSelections10") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\PelneliaSelections10")
                End If

            End If

            ' Mirrors the E: block: the same ten folders under F:\CmMusic, behind the same check
            ' that the drive root exists.
            If My.Computer.FileSystem.DirectoryExists("F:\") Then

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections1") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections1")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections2") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections2")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections3") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections3")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections4") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections4")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections5") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections5")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections6") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections6")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections7") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections7")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections8") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections8")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections9") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections9")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\PelneliaSelections10") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\PelneliaSelections10")
                End If
            End If

        Catch ex As Exception

        End Try
        ' Everything from here to the end of the method shares this Try. Any exception skips every
        ' later step, including the final restore to Normal, so the window can be left minimized
        ' and only partly set up.
        Try

            ' An empty setting means no list path has been saved, and that case goes to the
            ' download call in the Else branch. A non-empty path that names no file still takes
            ' this branch.
            If My.Settings.LoadList <> "" Then


                ' Only the transfer list is cleared. The PlayerControl lists below get AddRange
                ' without being cleared, so any entries they already hold stay in front of the new
                ' ones.
                Scan.TransferGroupBox.Items.Clear()

                Dim sFile As String
                sFile = My.Settings.LoadList.ToString

                Dim loadl As String
                Dim myStreamReaderi As System.IO.StreamReader
                ' The path comes straight from the saved setting. A file deleted or moved since
                ' it was saved reads as an empty list, so the rest of startup still runs.
                If My.Computer.FileSystem.FileExists(sFile) Then
                    ' The reader is opened only after FileExists succeeds. It stays open until the
                    ' loop reaches the end of the file and Close runs.
                    myStreamReaderi = New System.IO.StreamReader(sFile)

                    ' Reads one line at a time until ReadLine returns Nothing at the end of the
                    ' file. Each line is trimmed and blank lines are dropped. For example, a file
                    ' with the lines "  a.mp3", "" and "b.mp3 " gives two entries, "a.mp3" and
                    ' "b.mp3".
                    loadl = myStreamReaderi.ReadLine()

                    Do Until loadl Is Nothing
                        loadl = loadl.Trim()
                        If (loadl.Length > 0) Then
                            Scan.TransferGroupBox.Items.Add(loadl)
                        End If

                        loadl = myStreamReaderi.ReadLine()
                    Loop
                    myStreamReaderi.Close()
                End If
                ' The same item collection is appended to SenderListBox and to the nineteen
                ' SenderGroupBox lists A through s. With the targets empty beforehand, all twenty
                ' end up with the same contents as Scan.TransferGroupBox.
                PlayerControl.SenderListBox.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxA.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxb.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxc.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxd.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxE.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxF.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxG.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxH.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxi.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxj.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxk.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxl.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxm.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxn.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxo.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxp.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxq.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxr.Items.AddRange(Scan.TransferGroupBox.Items)
                PlayerControl.SenderGroupBoxs.Items.AddRange(Scan.TransferGroupBox.Items)
                ' Each count is written into its label as text. The random-pick blocks below read
                ' these labels back instead of the list counts, so each label must stay paired
                ' with its own list.
                Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
                PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
                PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
                PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
                PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
                PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
                PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
                PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
                PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
                PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
                PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
                PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
                PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
                PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
                PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
                PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
                PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
                PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
                PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
                PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
                PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

                ' Text > 0 compares a string with an Integer, and VB compares them as numbers
                ' after converting the label text. For a positive count, Next(0, n) picks the
                ' index with an exclusive upper bound, so 5 items give an index from 0 to 4 and it
                ' always lands on a real entry. With 0 items the selection is set to -1, meaning
                ' nothing is selected.
                If Scan.TransferPiclistboxLbQty.Text > 0 Then

                    ' Each Random is seeded from the hash of a new Guid, so the twenty-one
                    ' instances created one after another here each get their own seed.
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(Scan.TransferPiclistboxLbQty.Text))
                    Scan.TransferGroupBox.SelectedIndex = mynumber1
                Else
                    Scan.TransferGroupBox.SelectedIndex = -1

                End If
                ' Each PlayerControl list gets its own independent pick. Lists that hold the same
                ' items can therefore show different selected entries.
                If PlayerControl.PiclistboxLbQty1.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQty1.Text))
                    PlayerControl.SenderListBox.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderListBox.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyA.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyA.Text))
                    PlayerControl.SenderGroupBoxA.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderGroupBoxA.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyb.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyb.Text))
                    PlayerControl.SenderGroupBoxb.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderGroupBoxb.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyc.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyc.Text))
                    PlayerControl.SenderGroupBoxc.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderGroupBoxc.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyd.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyd.Text))
                    PlayerControl.SenderGroupBoxd.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderGroupBoxd.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtye.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtye.Text))
                    PlayerControl.SenderGroupBoxE.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderGroupBoxE.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyf.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyf.Text))
                    PlayerControl.SenderGroupBoxF.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderGroupBoxF.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyg.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber1 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyg.Text))
                    PlayerControl.SenderGroupBoxG.SelectedIndex = mynumber1
                Else
                    PlayerControl.SenderGroupBoxG.SelectedIndex = -1
                End If
                ' From this block on the local variable is named mynumber2, and mynumber3 in the
                ' last block, but the count test and index range are the same as in the blocks
                ' above.
                If PlayerControl.PiclistboxLbQtyh.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyh.Text))
                    PlayerControl.SenderGroupBoxH.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxH.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyi.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyi.Text))
                    PlayerControl.SenderGroupBoxi.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxi.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyj.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyj.Text))
                    PlayerControl.SenderGroupBoxj.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxj.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyk.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyk.Text))
                    PlayerControl.SenderGroupBoxk.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxk.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyl.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyl.Text))
                    PlayerControl.SenderGroupBoxl.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxl.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtym.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtym.Text))
                    PlayerControl.SenderGroupBoxm.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxm.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyn.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyn.Text))
                    PlayerControl.SenderGroupBoxn.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxn.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyo.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyo.Text))
                    PlayerControl.SenderGroupBoxo.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxo.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyp.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyp.Text))
                    PlayerControl.SenderGroupBoxp.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxp.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyq.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyq.Text))
                    PlayerControl.SenderGroupBoxq.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxq.SelectedIndex = -1
                End If
                If PlayerControl.PiclistboxLbQtyr.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber2 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtyr.Text))
                    PlayerControl.SenderGroupBoxr.SelectedIndex = mynumber2
                Else
                    PlayerControl.SenderGroupBoxr.SelectedIndex = -1
                End If
                ' This is the last of the twenty picks. All selections are in place before the
                ' text boxes below read them.
                If PlayerControl.PiclistboxLbQtys.Text > 0 Then
                    Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim mynumber3 As Integer = rand1.Next(0, CInt(PlayerControl.PiclistboxLbQtys.Text))
                    PlayerControl.SenderGroupBoxs.SelectedIndex = mynumber3
                Else
                    PlayerControl.SenderGroupBoxs.SelectedIndex = -1
                End If
                ' Only the first eight lists feed a text box: SenderListBox goes to CreateText1,
                ' then lists A through G go to CreateText2 through CreateText8. A list whose index
                ' is -1 has no SelectedItem, so its text box ends up empty. Lists H through s get
                ' a selection but are not copied anywhere in this method.
                CreateText1.Text1.Text = CStr(PlayerControl.SenderListBox.SelectedItem)
                CreateText2.Text1.Text = CStr(PlayerControl.SenderGroupBoxA.SelectedItem)
                CreateText3.Text1.Text = CStr(PlayerControl.SenderGroupBoxb.SelectedItem)
                CreateText4.Text1.Text = CStr(PlayerControl.SenderGroupBoxc.SelectedItem)
                CreateText5.Text1.Text = CStr(PlayerControl.SenderGroupBoxd.SelectedItem)
                CreateText6.Text1.Text = CStr(PlayerControl.SenderGroupBoxE.SelectedItem)
                CreateText7.Text1.Text = CStr(PlayerControl.SenderGroupBoxF.SelectedItem)
                CreateText8.Text1.Text = CStr(PlayerControl.SenderGroupBoxG.SelectedItem)

            Else
                ' Reached only when no list path is saved. Any exception from ReturnTextFromURL500
                ' shows a message naming connectivity as the likely cause, whatever the real error
                ' was, and loading then continues with the window setup below.
                Try
                    ReturnTextFromURL500("https://files.example/u/00000000/NewsPelnelia/NewsSites/PelneliaNewsSites500.txt", False)


                Catch exB As Exception

                    MsgBox("You may be experiencing Internet Conectivity Problems...")


                End Try
            End If
            ' Player groups 2 to 8 start hidden. PlayerGroup1 is not changed here.
            PlayerGroup2.Visible = False
            PlayerGroup3.Visible = False
            PlayerGroup4.Visible = False
            PlayerGroup5.Visible = False
            PlayerGroup6.Visible = False
            PlayerGroup7.Visible = False
            PlayerGroup8.Visible = False
            ' The form is hidden, switched to Minimized, and made visible again once WindowState
            ' reads back as Minimized. It stays minimized while the rest of the setup runs and is
            ' set back to Normal on the method's last line.
            Me.Visible = False
            Me.WindowState = FormWindowState.Minimized
            If Me.WindowState = FormWindowState.Minimized Then
                Me.Visible = True
            End If
            ' The window-styling steps have their own Try nested inside the outer one. An error
            ' here skips the rest of the styling, and loading still continues at the time and date
            ' labels.
            Try


                ' TransparencyKey and BackColor are both black, so the form's background is drawn
                ' see-through and the borderless window shows only its controls. Any control pixel
                ' that is exactly black is also drawn transparent.
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.AllowTransparency = True
                Me.TransparencyKey = Color.Black
                Me.BackColor = Color.Black

                ' Menu icons, panels, player-view buttons and the five main selectors all start
                ' hidden. No line of this method makes them visible again, although the five
                ' selectors are given sizes further down.
                PicContrlsIcon.Visible = False
                ViewAllFrontPictures.Visible = False
                PicWebPanel.Visible = False
                Functions.Visible = False
                tracksInf.Visible = False
                OpenMixingIcon.Visible = False
                SongFunctionAccessMnu.Visible = False
                AccessLocationSrc.Visible = False
                LoadAllWebPages.Visible = False
                ViewPlayNamesPnl.Visible = False
                MovingIcons.Visible = False
                PlayNamePanelAccess.Visible = False
                StopIconMoving.Visible = False
                CloseCollageM.Visible = False
                IconProfSelect.Visible = False
                IconSimpSelect.Visible = False
                cmChangeSz.Visible = False
                cmChangeSz2.Visible = False

                oneplayerview.Visible = False
                twoplayerview.Visible = False
                eightplayerview.Visible = False

                playbview1.Visible = False
                playbview2.Visible = False
                playbview3.Visible = False
                playbview4.Visible = False
                playbview5.Visible = False
                playbview6.Visible = False
                playbview7.Visible = False
                playbview8.Visible = False

                PicturesMainSel.Visible = False
                ConfigMainSel.Visible = False
                PlayersMainSel.Visible = False
                MiscMainSel.Visible = False
                HelpMainSel.Visible = False
                ' With the background image cleared, only the black BackColor is left, so the
                ' whole background falls under the transparency key.
                Me.BackgroundImage = Nothing

                ' The form border is set to None a second time. The lines after it remove the
                ' borders from the main picture, the eight DjPicbox boxes and the eight
                ' ChordsDJList lists.
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                MainPictureChordM.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox1.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox2.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox3.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox4.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox5.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox6.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox7.BorderStyle = Windows.Forms.BorderStyle.None
                DjPicbox8.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList1.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList2.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList3.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList4.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList5.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList6.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList7.BorderStyle = Windows.Forms.BorderStyle.None
                ChordsDJList8.BorderStyle = Windows.Forms.BorderStyle.None

                ' The eight DJ picture boxes are hidden inside their own Try. If hiding one fails,
                ' the rest are skipped, the error is swallowed, and loading continues at the time
                ' and date labels.
                Try
                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                Catch

                End Try
            Catch

            End Try
            ' The time and date labels get TimeOfDay and Today as text in the current culture's
            ' format. They show the moment the form loaded and are not refreshed by this method.
            STimeLabel.Text = TimeOfDay
            DaTeLabel.Text = Today
            ' Lets MainPictureChordM take part in drag-and-drop. Without this, drops onto the
            ' picture are refused.
            MainPictureChordM.AllowDrop = True
            ' The three settings helpers run in this order, after the controls have been hidden
            ' and their borders removed. The item count on the next line is taken only after all
            ' three have finished.
            loadDifferentSavedSettings()
            crun3()
            crun6()

            ' FormatNumber with 0 decimal places groups digits by the current culture, so 1234
            ' items show as "1,234" in an English locale. The same assignment runs again after
            ' loadDifPlayersAndListsSizeSettings2, so the value finally shown is the count after
            ' that call.
            TCount.Text = FormatNumber((CStr(ChordsDJList1.Items.Count)), 0)
            ' These PlayerControl options are set on every load: SelectPlayer1 is unchecked and
            ' the other four are checked, whatever state they had before this method ran.
            PlayerControl.SelectPlayer1.CheckState = CheckState.Unchecked
            PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Checked
            PlayerControl.theprocessor.CheckState = CheckState.Checked
            PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked
            ' SetPlayerGroups and SetTextsLocationsAndSettings run after the check boxes above are
            ' set, so they see the checked and unchecked states just assigned.
            SetPlayerGroups()
            SetTextsLocationsAndSettings()
            ' Gives the five main selectors fixed widths of 75, 98, 290, 98 and 82 pixels, all 25
            ' pixels high.
            PicturesMainSel.Size = New System.Drawing.Size(75, 25)
            ConfigMainSel.Size = New System.Drawing.Size(98, 25)
            PlayersMainSel.Size = New System.Drawing.Size(290, 25)
            MiscMainSel.Size = New System.Drawing.Size(98, 25)
            HelpMainSel.Size = New System.Drawing.Size(82, 25)
            Me.Size = New System.Drawing.Size(0, 0)
            ' LoadScreen becomes "Loaded" only if every earlier statement in this Try succeeded.
            ' An exception above leaves the setting as it was.
            My.Settings.LoadScreen = "Loaded"

            ' Runs after LoadScreen is marked and before the item count is refreshed and the
            ' window is restored, so these settings are in place when the form first shows at
            ' Normal size.
            loadDifPlayersAndListsSizeSettings2()
            TCount.Text = FormatNumber((CStr(ChordsDJList1.Items.Count)), 0)
            ' Last step: setting Normal brings the window back from the minimized state set
            ' earlier. It runs only when nothing above it in this Try threw.
            Me.WindowState = FormWindowState.Normal

        Catch

        End Try
    End Sub

End Class

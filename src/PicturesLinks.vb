' Manages four picture lists kept in CPlayer's PictureListBox9, 14, 15 and 16, one per numbered
' set of controls on this form. Each set can add files through an open dialog, save the list as a
' text file with one path per line, rename or clear the list, and mark its saved file as the list
' to reload at startup. The startup choice lives in My.Settings as a path, a title and a flag per
' list; the DefaultLoadList handlers write these and keep at most one of the four boxes checked.
' The Load handler reads the settings back, refills the marked list box from its file and checks
' the box again, which reruns that handler. A KeyDown handler maps Ctrl and function keys to
' actions on other forms, mostly playback of CPlayer's ChordsDJList1, and most handlers swallow
' their exceptions, so a failing step silently ends the rest of that handler.
Option Compare Text
Imports System.IO
Imports System.Threading

''' <summary>
''' Controls numbered 1 to 4 on this form map to CPlayer's PictureListBox9, 14, 15 and 16, to
''' CreatePic1, 6, 7 and 8, and to the numbered PicSelectionList, PicSelectionTitle and
''' PicSelLoadStrt settings.
''' </summary>
Public Class PicturesLinks
    ''' <summary>
    ''' Writes a resource object to filepath. The object must be a Byte array; anything else, and
    ''' any write failure, is swallowed.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal [file] As Object)
        Try
            Dim bytes As Byte() = DirectCast([file], Byte())
            ' Passing False for append replaces any existing file at filepath instead of adding to
            ' it, so each F1 press rewrites the guide in full.
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, False)
        Catch
        End Try
    End Sub
    '--------------------------------------List Selection------------------------------------------------'
    Private Sub DefaultLoadList_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultLoadList.CheckedChanged
        Try
            ' The four DefaultLoadList boxes act as one choice of startup list. Unchecking the
            ' others here fires their own CheckedChanged handlers. Those handlers set their load
            ' flags false, blank their saved paths and reset their on-screen titles to the default
            ' "PELNELIA PICTURES n", even when the list was renamed.
            If DefaultLoadList.CheckState = CheckState.Checked Then
                DefaultLoadList2.CheckState = CheckState.Unchecked
                DefaultLoadList3.CheckState = CheckState.Unchecked
                DefaultLoadList4.CheckState = CheckState.Unchecked
                ' These blanks run whether or not the cascade above fired; a box that was already
                ' unchecked raises no CheckedChanged, so its own handler would not clear its path.
                My.Settings.PicSelectionList2 = ""
                My.Settings.PicSelectionList3 = ""
                My.Settings.PicSelectionList4 = ""
                My.Settings.Save()
                ' SavedLinks is filled by SaveFileDialog1_FileOk, by the Load handler or by the
                ' user typing into it; when it is empty there is no file to reload at startup.
                If SavedLinks.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." & vbCr &
                           "Copiar y Anejar el Archivo o Regrabar el Archivo.",
                           MsgBoxStyle.Information, "Pelnelia")
                    ' Unchecking re-enters this handler in its Else branch, which clears
                    ' PicSelectionList1 and PicSelLoadStrt and resets the on-screen title, so a
                    ' rejected check also puts the default name back on screen.
                    DefaultLoadList.CheckState = CheckState.Unchecked
                Else
                    ' The Load handler reads these three settings at the next start to refill
                    ' PictureListBox9 from this file under this title.
                    My.Settings.PicSelectionList1 = SavedLinks.Text.ToString
                    My.Settings.PicSelectionTitle = PelneliaSelections.Text
                    My.Settings.PicSelLoadStrt = True
                    My.Settings.Save()
                End If
            Else
                ' Only the title shown on screen is reset; PicSelectionTitle keeps the saved name,
                ' which Load shows again at the next start.
                My.Settings.PicSelectionList1 = ""
                My.Settings.PicSelLoadStrt = False
                PelneliaSelections.Text = "PELNELIA PICTURES 1"
                My.Settings.Save()
                DefaultLoadList.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LoadSelecFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles.Click
        Dim files As String
        Try
            ' Reset after a cancel returns every dialog property to its default, Multiselect
            ' included, so it is set again before each showing.
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                ' Chosen files are appended to what the list already holds; nothing is cleared and
                ' nothing reaches disk until the list is saved.
                For Each files In OpenFileDialog1.FileNames
                    CPlayer.PictureListBox9.Items.Add(files)
                Next
                ' SelectedIndex is an Integer, so the string "-1" is converted to a number for the
                ' comparison; -1 means no item is selected, and the first item is then selected.
                If CPlayer.PictureListBox9.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox9.SelectedIndex = "0"
                End If
                ' The CPlayer label gets the bare count by implicit conversion, while PicQty1 gets
                ' FormatNumber with no decimals, which can add digit grouping such as 1,234.
                CPlayer.PiclistboxLbQty9.Text = CPlayer.PictureListBox9.Items.Count
                PicQty1.Text = FormatNumber(CPlayer.PictureListBox9.Items.Count, 0)
                ' Narrows the path box to 200 wide; the SavedLinks Click and MouseLeave handlers
                ' widen it to 399 and MouseHover narrows it again.
                SavedLinks.Size = New System.Drawing.Size(200, 21)
            End If
        Catch
        End Try
    End Sub
    Private Sub addtoSenderList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles addtoSenderList.Click
        Try
            ' Clearing the list leaves PicSelectionList1 and PicSelLoadStrt as they were, so a
            ' list marked in DefaultLoadList is still reloaded from its file at the next start.
            CPlayer.PictureListBox9.Items.Clear()
            ' Puts the FinalArt2 resource back in CreatePic1's picture box, the same image
            ' EraseAllLists uses.
            CreatePic1.CreatePictureBox1.Image = My.Resources.FinalArt2
            CPlayer.PiclistboxLbQty9.Text = CPlayer.PictureListBox9.Items.Count
            PicQty1.Text = FormatNumber(CPlayer.PictureListBox9.Items.Count, 0)

            ' The default title is also written to PicSelectionTitle, so unlike unchecking
            ' DefaultLoadList this reset survives a restart.
            PelneliaSelections.Text = "PELNELIA PICTURES 1"
            My.Settings.PicSelectionTitle = PelneliaSelections.Text
            My.Settings.Save()
            ' Each box that was checked raises its CheckedChanged handler; for the now empty
            ' PictureListBox9, setting SelectedIndex to 0 there throws after the count label shows
            ' 0, and that handler's Catch swallows it.
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavePelneliaSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavePelneliaSel.Click
        Try
            ' Only a non-empty list opens the dialog; the file itself is written by
            ' SaveFileDialog1_FileOk, which runs when the user confirms a name.
            If CPlayer.PictureListBox9.Items.Count > 0 Then
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ' Reset returns every dialog property to its default after a cancel.
                    SaveFileDialog1.Reset()
                End If
            Else
                MsgBox("There is Nothing to Save!" & vbCr & vbCr &
                       "No hay nada para Guardar!")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Try
            ' A StreamWriter built from a path overwrites any existing file and writes UTF-8;
            ' Using closes it even when a WriteLine fails, before the Catch shows the error.
            Using w As New StreamWriter(SaveFileDialog1.FileName)
                Dim index As Integer
                For index = 0 To CPlayer.PictureListBox9.Items.Count - 1
                    ' Each item goes out as its text on its own line, the format the Load handler
                    ' reads back, trimming each line and skipping blank ones.
                    w.WriteLine(CPlayer.PictureListBox9.Items(index))
                Next
            End Using
            ' The path must be in SavedLinks before the box is checked, because
            ' DefaultLoadList_CheckedChanged rejects a check while SavedLinks is empty.
            SavedLinks.Text = SaveFileDialog1.FileName
            ' Checking raises DefaultLoadList_CheckedChanged, which makes this file the startup
            ' list and unchecks the other three.
            DefaultLoadList.CheckState = CheckState.Checked
            MsgBox("Saved." & vbCr & vbCr &
                   "Guardado.",
                   MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            ' Reached when the file cannot be created or written; the steps after Using are
            ' skipped, so SavedLinks and DefaultLoadList keep their previous state.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub MinimizePC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizePC.Click
        Try
            WindowState = FormWindowState.Minimized
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PelneliaSelections_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PelneliaSelections.CheckedChanged
        Try
            ' Runs on both check and uncheck; with an empty PictureListBox9, selecting index 0
            ' throws and the Catch drops it, leaving only the count updated.
            CPlayer.PiclistboxLbQty9.Text = CPlayer.PictureListBox9.Items.Count
            If CPlayer.PictureListBox9.SelectedIndex = "-1" Then
                CPlayer.PictureListBox9.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    Private Sub SelectionsLinks_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Opacity steps 0.9, 0.8 down to 0.1, nine steps of 50 ms or about 0.45 seconds; the
            ' loop stops once i drops to 0.
            Dim i As Integer = 90
            Do
                ' The / operator divides as floating point in VB, so 90 gives 0.9 rather than 0.
                Opacity = (i / 100)
                ' Sleep blocks the UI thread, so Refresh forces each opacity step to be drawn
                ' before the pause.
                Refresh()
                Thread.Sleep(50)
                i = i - 10
            Loop Until i < 10
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicturesLinks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Each shortcut is tested separately.
            If My.Computer.Keyboard.CtrlKeyDown = True Then
                ' CtrlKeyDown reads the live keyboard state rather than e.Control, so the test
                ' reflects whether Ctrl is held when the handler runs.
                If e.KeyCode = Keys.T Then
                    Try
                        ' Brings up PelneliaSelect and restores it if it was minimized.
                        PelneliaSelect.Show()
                        PelneliaSelect.WindowState = FormWindowState.Normal
                    Catch
                    End Try

                End If
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True Then
                If e.KeyCode = Keys.Q Then
                    Try
                        ' LoadScreen is cleared in settings before CPlayer and Menu are closed; a
                        ' throw in this sequence is swallowed, so any close after the failing step
                        ' is skipped.
                        My.Settings.LoadScreen = Nothing
                        CPlayer.Close()
                        My.Forms.Menu.Close()
                    Catch
                    End Try

                End If
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True Then
                If e.KeyCode = Keys.C Then
                    Try
                        ' SendKeys sends a Print Screen keystroke to the active application.
                        SendKeys.Send("{PRTSC}")
                    Catch
                    End Try
                End If
            End If
            If e.KeyCode = Keys.F1 Then
                Try
                    ' F1 writes the embedded guide to a fixed path and opens it with the default
                    ' handler for PDF files, then opens a web page. If the write failed and no
                    ' earlier copy exists, the guide is not opened and the web page still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.productsite.example")
                Catch
                End Try
            End If
            If e.KeyCode = Keys.F7 Then
                ' Playback keys act on ChordsDJList1 only while ViewReprod1 is checked. With
                ' RepeatCB1 on, this section runs instead of the randomItems branches below.
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then
                        CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                        ' The test compares strings under Option Compare Text, so "0" or "" fails,
                        ' while "3" or "1,250" passes because its first character sorts after 0.
                        If CPlayer.TCount.Text > "0" Then
                            ' This branch plays the current selection without moving it, and it
                            ' does not itself set SelectionRunning or indexingNum1.
                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True
                            CPlayer.Unpause1.Enabled = True
                            CPlayer.player1()
                            CPlayer.cmplayer1.Visible = True
                            CPlayer.Unpause1.Enabled = True
                            CPlayer.Unpause1.Visible = False
                            CPlayer.backselec1.Enabled = True
                            CPlayer.fowardselec1.Enabled = True
                            My.Forms.Menu.Unpause.Enabled = True
                            CPlayer.Timer1.Start()
                            CPlayer.Timer7.Start()
                        End If
                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then
                        Dim selec As Integer
                        selec = CPlayer.ChordsDJList1.SelectedIndex
                        selec = CPlayer.ChordsDJList1.SelectedIndex
                        ' Each press builds a new generator seeded from the hash of a fresh GUID
                        ' rather than from the default seed.
                        Dim rdm As New Random(Guid.NewGuid().GetHashCode())
                        Dim max As Integer
                        max = CInt(CPlayer.ChordsDJList1.Items.Count)
                        ' Random.Next excludes its upper bound. With 5 items it returns 1 to 5,
                        ' giving index 0 to 4. With one item it returns 1, index 0. With no items
                        ' setting the index throws and the outer Catch ends the key handler.
                        CPlayer.randomnum.Text = rdm.Next(1, max + 1)
                        ' The number round-trips through randomnum.Text and CInt before the index
                        ' is set; the index changes before player1 runs and before
                        ' SelectionRunning and indexingNum1 read the selection. The same item can
                        ' be drawn twice in a row.
                        CPlayer.ChordsDJList1.SelectedIndex = CInt(CPlayer.randomnum.Text) - 1
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        ' indexingNum1 shows a one-based position, so index 4 shows 5.
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    Else
                        ' With neither option on, the current selection is played without changing
                        ' the index; only this branch also copies the item count into
                        ' trackPlayer1Notplay.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                        CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    End If
                End If
            End If
            ' F6 plays here while ViewReprod1 is unchecked. The second F6 block further down stops
            ' playback while it is checked.
            If e.KeyCode = Keys.F6 Then
                Try
                    ' TCount.Text is compared as text and holds whatever was last written to it,
                    ' for example by F7; AndAlso skips the ViewReprod1 test when the count test
                    ' fails.
                    If CPlayer.TCount.Text > "0" AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                    End If
                Catch
                End Try
            End If
            If e.KeyCode = Keys.F9 Then
                ' F9 and F10 hide and show the player, ChordsDJList1 and PlayerGroup1 together,
                ' whatever the state of ViewReprod1.
                CPlayer.cmplayer1.Visible = False
                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False
            End If
            If e.KeyCode = Keys.F10 Then
                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True
            End If
            If e.KeyCode = Keys.F5 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' At the first item the index stays, and player1 plays that item again.
                        If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        ' Read after player1, so these show the item at the possibly moved index;
                        ' at the first item they show the same item again.
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                End If
            End If
            ' Runs only while ViewReprod1 is checked, when the first F6 block does nothing.
            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        CPlayer.playselec1.Visible = True
                        CPlayer.Pause1.Visible = True
                        CPlayer.Unpause1.Visible = True
                        CPlayer.Unpause1.Enabled = False
                        CPlayer.Timer1.Stop()
                        CPlayer.Timer7.Stop()
                        CPlayer.ProgressBar1.Value = 0
                        CPlayer.cmplayer1.URL = ""
                        CreatePic5.cmplayer1.URL = ""
                        My.Forms.Menu.Unpause.Enabled = True
                    Catch
                    End Try
                End If
            End If
            If e.KeyCode = Keys.F8 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' With one item or none there is nothing to advance to, so F8 does
                        ' nothing.
                        If CPlayer.ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' At the last item the requested index equals the item count, for
                                ' example index 5 of a 5-item list; when setting it throws, the
                                ' inner Catch skips playback and the selection stays put.
                                CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1
                                REVERSEPLAYER.CreatePictureBox1.Enabled = True
                                FOWARDPLAYER.CreatePictureBox1.Enabled = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.player1()
                                CPlayer.cmplayer1.Visible = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.Unpause1.Visible = False
                                CPlayer.backselec1.Enabled = True
                                CPlayer.fowardselec1.Enabled = True
                                My.Forms.Menu.Unpause.Enabled = True
                                CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                                CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SelectionsLinks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With AllowTransparency on, TransparencyKey makes every pixel drawn in exactly
            ' Color.Black see-through and click-through.
            AllowTransparency = True
            TransparencyKey = Color.Black
            Dim i As Double = 0.0
            ' Fades in by 0.1 every 100 ms. Repeated adding of 0.1 leaves i just under 1.1 after
            ' eleven steps, so one more pass sets about 1.1, which Opacity caps at 1; the fade
            ' takes about 1.2 seconds and blocks the UI thread.
            Do
                Opacity = i
                Refresh()
                Thread.Sleep(100)
                i = i + 0.1
            Loop Until i > 1.1

            ' Counts are shown for whatever CPlayer's lists hold before any saved file is read;
            ' each list reloaded below updates its count again.
            PicQty1.Text = FormatNumber(CPlayer.PictureListBox9.Items.Count, 0)
            PicQty2.Text = FormatNumber(CPlayer.PictureListBox14.Items.Count, 0)
            PicQty3.Text = FormatNumber(CPlayer.PictureListBox15.Items.Count, 0)
            PicQty4.Text = FormatNumber(CPlayer.PictureListBox16.Items.Count, 0)
            ' An empty saved title, such as one left by cancelling the rename prompt, falls back
            ' to the default name.
            If My.Settings.PicSelectionTitle.ToString <> "" Then
                PelneliaSelections.Text = My.Settings.PicSelectionTitle.ToString
            Else
                PelneliaSelections.Text = "PELNELIA PICTURES 1"
            End If
            If My.Settings.PicSelectionTitle2.ToString <> "" Then
                PelneliaSelections2.Text = My.Settings.PicSelectionTitle2.ToString
            Else
                PelneliaSelections2.Text = "PELNELIA PICTURES 2"
            End If
            If My.Settings.PicSelectionTitle3.ToString <> "" Then
                PelneliaSelections3.Text = My.Settings.PicSelectionTitle3.ToString
            Else
                PelneliaSelections3.Text = "PELNELIA PICTURES 3"
            End If
            If My.Settings.PicSelectionTitle4.ToString <> "" Then
                PelneliaSelections4.Text = My.Settings.PicSelectionTitle4.ToString
            Else
                PelneliaSelections4.Text = "PELNELIA PICTURES 4"
            End If

            If My.Settings.PicSelLoadStrt = True Then
                ' SavedLinks must be filled before the box is checked: the check runs
                ' DefaultLoadList_CheckedChanged, which would otherwise find it empty, show the
                ' paste message and uncheck the box, clearing the saved path and flag.
                SavedLinks.Text = My.Settings.PicSelectionList1
                ' That handler also blanks PicSelectionList2 to 4 in settings and saves this
                ' list's path, title and flag again from the controls set just above.
                DefaultLoadList.CheckState = CheckState.Checked
                PelneliaSelections.Text = My.Settings.PicSelectionTitle.ToString
                Refresh()
                ' The list is cleared before reading, so reopening the form does not duplicate
                ' entries CPlayer already holds.
                CPlayer.PictureListBox9.Items.Clear()
                Dim file As String = My.Settings.PicSelectionList1.ToString
                Dim line As String
                Dim stream As StreamReader
                ' A missing or unreadable file throws here; the outer Catch then ends Load, so no
                ' later list is reloaded.
                stream = New StreamReader(file)
                line = stream.ReadLine
                Do Until line Is Nothing
                    ' Lines are trimmed and blank ones skipped: a file holding " a.jpg ", an empty
                    ' line and "b.png" yields two items.
                    line = line.Trim
                    If line.Length > 0 Then
                        CPlayer.PictureListBox9.Items.Add(line)
                    End If
                    line = stream.ReadLine
                Loop
                stream.Close()
                CPlayer.PiclistboxLbQty9.Text = CPlayer.PictureListBox9.Items.Count
                If CPlayer.PictureListBox9.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox9.SelectedIndex = "0"
                End If
                PicQty1.Text = FormatNumber(CPlayer.PictureListBox9.Items.Count, 0)
            End If

            If My.Settings.PicSelLoadStrt2 = True Then
                SavedLinks2.Text = My.Settings.PicSelectionList2
                ' As with the first list, checking runs DefaultLoadList2's handler; if the first
                ' box was checked above, unchecking it clears PicSelectionList1 and PicSelLoadStrt
                ' and puts the first title back to its default on screen.
                DefaultLoadList2.CheckState = CheckState.Checked
                PelneliaSelections2.Text = My.Settings.PicSelectionTitle2.ToString
                Refresh()
                CPlayer.PictureListBox14.Items.Clear()
                Dim file2 As String = My.Settings.PicSelectionList2.ToString
                Dim line2 As String
                Dim stream2 As StreamReader
                ' Same reading rules as the first list: trimmed lines, blanks skipped, and a
                ' failure here ends Load.
                stream2 = New StreamReader(file2)
                line2 = stream2.ReadLine
                Do Until line2 Is Nothing
                    line2 = line2.Trim
                    If line2.Length > 0 Then
                        CPlayer.PictureListBox14.Items.Add(line2)
                    End If
                    line2 = stream2.ReadLine
                Loop
                stream2.Close()
                CPlayer.PiclistboxLbQty14.Text = CPlayer.PictureListBox14.Items.Count
                If CPlayer.PictureListBox14.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox14.SelectedIndex = "0"
                End If
                PicQty2.Text = FormatNumber(CPlayer.PictureListBox14.Items.Count, 0)
            End If

            If My.Settings.PicSelLoadStrt3 = True Then
                SavedLinks3.Text = My.Settings.PicSelectionList3
                ' Checking runs DefaultLoadList3's handler, with the same effects on the other
                ' lists as for list 2.
                DefaultLoadList3.CheckState = CheckState.Checked
                PelneliaSelections3.Text = My.Settings.PicSelectionTitle3.ToString
                Refresh()
                CPlayer.PictureListBox15.Items.Clear()
                Dim file3 As String = My.Settings.PicSelectionList3.ToString
                Dim line3 As String
                Dim stream3 As StreamReader
                stream3 = New StreamReader(file3)
                line3 = stream3.ReadLine
                Do Until line3 Is Nothing
                    line3 = line3.Trim
                    If line3.Length > 0 Then
                        CPlayer.PictureListBox15.Items.Add(line3)
                    End If
                    line3 = stream3.ReadLine
                Loop
                stream3.Close()
                CPlayer.PiclistboxLbQty15.Text = CPlayer.PictureListBox15.Items.Count
                If CPlayer.PictureListBox15.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox15.SelectedIndex = "0"
                End If
                PicQty3.Text = FormatNumber(CPlayer.PictureListBox15.Items.Count, 0)
            End If

            If My.Settings.PicSelLoadStrt4 = True Then
                SavedLinks4.Text = My.Settings.PicSelectionList4
                ' Checking runs DefaultLoadList4's handler, unchecking any list marked above and
                ' clearing its flag and path.
                DefaultLoadList4.CheckState = CheckState.Checked
                PelneliaSelections4.Text = My.Settings.PicSelectionTitle4.ToString
                Refresh()
                CPlayer.PictureListBox16.Items.Clear()
                Dim file4 As String = My.Settings.PicSelectionList4
                Dim line4 As String
                Dim stream4 As StreamReader
                stream4 = New StreamReader(file4)
                line4 = stream4.ReadLine
                Do Until line4 Is Nothing
                    line4 = line4.Trim
                    If line4.Length > 0 Then
                        CPlayer.PictureListBox16.Items.Add(line4)
                    End If
                    line4 = stream4.ReadLine
                Loop
                stream4.Close()
                CPlayer.PiclistboxLbQty16.Text = CPlayer.PictureListBox16.Items.Count
                If CPlayer.PictureListBox16.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox16.SelectedIndex = "0"
                End If
                PicQty4.Text = FormatNumber(CPlayer.PictureListBox16.Items.Count, 0)
            End If

        Catch ex As Exception
        End Try
    End Sub
    '--------------------------------------Move Form by panel drag---------------------------------------------'
    Private mPrevPos As New Point
    ''' <summary>
    ''' mPrevPos holds the grab point in the control's client coordinates and is shared with
    ''' GroupBox1_MouseMove.
    ''' </summary>
    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        Try
            Dim Diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += Diff
                ' After the form moves by Diff, the pointer's client position shifts back by Diff,
                ' so this keeps mPrevPos at the grab point: grabbed at (10,10), a pointer at
                ' (15,12) gives Diff (5,2), the form moves 5 right and 2 down and mPrevPos stays
                ' (10,10).
                mPrevPos = e.Location - Diff
            Else
                ' Without the left button it only tracks the pointer, so a drag starts from the
                ' last position seen before the press.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearSelecFiles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSelecFiles.Click
        Try
            Dim getTitle As String
            ' Renames list 1. InputBox returns an empty string on Cancel, so cancelling blanks the
            ' title on screen and in settings, and Load later shows the default name.
            getTitle = InputBox("Enter Title" & vbCr & vbCr &
                                "Entrar el Título.", "Pelnelia")
            PelneliaSelections.Text = getTitle.ToString
            ' The title is saved whether or not DefaultLoadList is checked;
            ' DefaultLoadList_CheckedChanged copies it again when that box is checked.
            My.Settings.PicSelectionTitle = PelneliaSelections.Text
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            ' Same drag logic as Panel1_MouseMove, sharing mPrevPos, with coordinates relative to
            ' GroupBox1.
            Dim Diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += Diff
                mPrevPos = e.Location - Diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ClearSelecFiles2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSelecFiles2.Click
        Try
            Dim getTitle As String
            ' Same rename as ClearSelecFiles_Click, for list 2 and PicSelectionTitle2; Cancel
            ' blanks the title the same way.
            getTitle = InputBox("Enter Title" & vbCr & vbCr &
                                "Entrar el Título.", "Pelnelia")
            PelneliaSelections2.Text = getTitle.ToString
            My.Settings.PicSelectionTitle2 = PelneliaSelections2.Text
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearSelecFiles3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSelecFiles3.Click
        Try
            Dim getTitle As String
            ' Same rename for list 3 and PicSelectionTitle3.
            getTitle = InputBox("Enter Title" & vbCr & vbCr &
                                "Entrar el Título.", "Pelnelia")
            PelneliaSelections3.Text = getTitle.ToString
            My.Settings.PicSelectionTitle3 = PelneliaSelections3.Text
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearSelecFiles4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSelecFiles4.Click
        Try
            Dim getTitle As String
            ' Same rename for list 4 and PicSelectionTitle4.
            getTitle = InputBox("Enter Title" & vbCr & vbCr &
                                "Entrar el Título.", "Pelnelia")
            PelneliaSelections4.Text = getTitle.ToString
            My.Settings.PicSelectionTitle4 = PelneliaSelections4.Text
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PelneliaSelections2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PelneliaSelections2.CheckedChanged
        Try
            ' Same as PelneliaSelections_CheckedChanged for PictureListBox14; an empty list makes
            ' the index set throw into the Catch.
            CPlayer.PiclistboxLbQty14.Text = CPlayer.PictureListBox14.Items.Count
            If CPlayer.PictureListBox14.SelectedIndex = "-1" Then
                CPlayer.PictureListBox14.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    Private Sub PelneliaSelections3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PelneliaSelections3.CheckedChanged
        Try
            ' Same refresh for PictureListBox15 and its CPlayer count label.
            CPlayer.PiclistboxLbQty15.Text = CPlayer.PictureListBox15.Items.Count
            If CPlayer.PictureListBox15.SelectedIndex = "-1" Then
                CPlayer.PictureListBox15.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    Private Sub PelneliaSelections4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PelneliaSelections4.CheckedChanged
        Try
            ' Same refresh for PictureListBox16 and its CPlayer count label.
            CPlayer.PiclistboxLbQty16.Text = CPlayer.PictureListBox16.Items.Count
            If CPlayer.PictureListBox16.SelectedIndex = "-1" Then
                CPlayer.PictureListBox16.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    Private Sub DefaultLoadList2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultLoadList2.CheckedChanged
        Try
            ' Same exclusive-choice logic as DefaultLoadList_CheckedChanged, for list 2 with
            ' PicSelectionList2, PicSelectionTitle2 and PicSelLoadStrt2.
            If DefaultLoadList2.CheckState = CheckState.Checked Then
                DefaultLoadList.CheckState = CheckState.Unchecked
                DefaultLoadList3.CheckState = CheckState.Unchecked
                DefaultLoadList4.CheckState = CheckState.Unchecked
                My.Settings.PicSelectionList1 = ""
                My.Settings.PicSelectionList3 = ""
                My.Settings.PicSelectionList4 = ""
                My.Settings.Save()
                If SavedLinks2.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." & vbCr &
                           "Copiar y Anejar el Archivo o Regrabar el Archivo.",
                           MsgBoxStyle.Information, "Pelnelia")
                    ' Unchecking re-enters this handler in its Else branch, clearing
                    ' PicSelectionList2 and PicSelLoadStrt2 and showing the default title.
                    DefaultLoadList2.CheckState = CheckState.Unchecked
                Else
                    My.Settings.PicSelectionList2 = SavedLinks2.Text.ToString
                    My.Settings.PicSelectionTitle2 = PelneliaSelections2.Text
                    My.Settings.PicSelLoadStrt2 = True
                    My.Settings.Save()
                End If
            Else
                My.Settings.PicSelectionList2 = ""
                My.Settings.PicSelLoadStrt2 = False
                PelneliaSelections2.Text = "PELNELIA PICTURES 2"
                My.Settings.Save()
                DefaultLoadList2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DefaultLoadList4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultLoadList4.CheckedChanged
        Try
            ' Same exclusive-choice logic for list 4; unchecking the other three first clears the
            ' flag of whichever was checked.
            If DefaultLoadList4.CheckState = CheckState.Checked Then
                DefaultLoadList2.CheckState = CheckState.Unchecked
                DefaultLoadList3.CheckState = CheckState.Unchecked
                DefaultLoadList.CheckState = CheckState.Unchecked
                My.Settings.PicSelectionList2 = ""
                My.Settings.PicSelectionList3 = ""
                My.Settings.PicSelectionList1 = ""
                My.Settings.Save()
                If SavedLinks4.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." & vbCr &
                           "Copiar y Anejar el Archivo o Regrabar el Archivo.",
                           MsgBoxStyle.Information, "Pelnelia")
                    DefaultLoadList4.CheckState = CheckState.Unchecked
                Else
                    My.Settings.PicSelectionList4 = SavedLinks4.Text.ToString
                    My.Settings.PicSelectionTitle4 = PelneliaSelections4.Text
                    My.Settings.PicSelLoadStrt4 = True
                    My.Settings.Save()
                End If
            Else
                My.Settings.PicSelectionList4 = ""
                My.Settings.PicSelLoadStrt4 = False
                PelneliaSelections4.Text = "PELNELIA PICTURES 4"
                My.Settings.Save()
                DefaultLoadList4.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LoadSelecFiles2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles2.Click
        Dim files As String
        Try
            ' Same as LoadSelecFiles_Click for OpenFileDialog2 and PictureListBox14; files are
            ' appended, not replacing the list.
            OpenFileDialog2.Multiselect = True
            If OpenFileDialog2.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog2.Reset()
            Else
                For Each files In OpenFileDialog2.FileNames
                    CPlayer.PictureListBox14.Items.Add(files)
                Next
                If CPlayer.PictureListBox14.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox14.SelectedIndex = "0"
                End If
                CPlayer.PiclistboxLbQty14.Text = CPlayer.PictureListBox14.Items.Count
                PicQty2.Text = FormatNumber(CPlayer.PictureListBox14.Items.Count, 0)
                SavedLinks2.Size = New System.Drawing.Size(200, 21)
            End If
        Catch
        End Try
    End Sub
    Private Sub LoadSelecFiles3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles3.Click
        Dim files As String
        Try
            ' Same loading for OpenFileDialog3 and PictureListBox15.
            OpenFileDialog3.Multiselect = True
            If OpenFileDialog3.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog3.Reset()
            Else
                For Each files In OpenFileDialog3.FileNames
                    CPlayer.PictureListBox15.Items.Add(files)
                Next
                If CPlayer.PictureListBox15.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox15.SelectedIndex = "0"
                End If
                CPlayer.PiclistboxLbQty15.Text = CPlayer.PictureListBox15.Items.Count
                PicQty3.Text = FormatNumber(CPlayer.PictureListBox15.Items.Count, 0)
                SavedLinks3.Size = New System.Drawing.Size(200, 21)
            End If
        Catch
        End Try
    End Sub
    Private Sub LoadSelecFiles4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles4.Click
        Dim files As String
        Try
            ' Same loading for OpenFileDialog4 and PictureListBox16.
            OpenFileDialog4.Multiselect = True
            If OpenFileDialog4.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog4.Reset()
            Else
                For Each files In OpenFileDialog4.FileNames
                    CPlayer.PictureListBox16.Items.Add(files)
                Next
                If CPlayer.PictureListBox16.SelectedIndex = "-1" Then
                    CPlayer.PictureListBox16.SelectedIndex = "0"
                End If
                CPlayer.PiclistboxLbQty16.Text = CPlayer.PictureListBox16.Items.Count
                PicQty4.Text = FormatNumber(CPlayer.PictureListBox16.Items.Count, 0)
                SavedLinks4.Size = New System.Drawing.Size(200, 21)
            End If
        Catch
        End Try
    End Sub
    Private Sub SavePelneliaSel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavePelneliaSel2.Click
        Try
            ' Opens SaveFileDialog2 only for a non-empty PictureListBox14; the write happens in
            ' SaveFileDialog2_FileOk.
            If CPlayer.PictureListBox14.Items.Count > 0 Then
                If SaveFileDialog2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    SaveFileDialog2.Reset()
                End If
            Else
                MsgBox("There is Nothing to Save!" & vbCr & vbCr &
                       "No hay nada para Guardar!")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavePelneliaSel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavePelneliaSel3.Click
        Try
            ' Opens SaveFileDialog3 only for a non-empty PictureListBox15; SaveFileDialog3_FileOk
            ' writes the file.
            If CPlayer.PictureListBox15.Items.Count > 0 Then
                If SaveFileDialog3.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    SaveFileDialog3.Reset()
                End If
            Else
                MsgBox("There is Nothing to Save!" & vbCr & vbCr &
                       "No hay nada para Guardar!")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavePelneliaSel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavePelneliaSel4.Click
        Try
            ' Opens SaveFileDialog4 only for a non-empty PictureListBox16; SaveFileDialog4_FileOk
            ' writes the file.
            If CPlayer.PictureListBox16.Items.Count > 0 Then
                If SaveFileDialog4.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    SaveFileDialog4.Reset()
                End If
            Else
                MsgBox("There is Nothing to Save!" & vbCr & vbCr &
                       "No hay nada para Guardar!")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub addtoSenderList2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles addtoSenderList2.Click
        Try
            ' Clears list 2 and resets its title in settings, but keeps PicSelectionList2 and
            ' PicSelLoadStrt2, so a marked startup list still reloads from its file.
            CPlayer.PictureListBox14.Items.Clear()
            CreatePic6.CreatePictureBox1.Image = My.Resources.FinalArt2
            CPlayer.PiclistboxLbQty14.Text = CPlayer.PictureListBox14.Items.Count
            PicQty2.Text = FormatNumber(CPlayer.PictureListBox14.Items.Count, 0)

            PelneliaSelections2.Text = "PELNELIA PICTURES 2"
            My.Settings.PicSelectionTitle2 = PelneliaSelections2.Text
            My.Settings.Save()
            ' Unchecks all four selection boxes, not only the second; each that was checked reruns
            ' its CheckedChanged handler.
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub addtoSenderList3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles addtoSenderList3.Click
        Try
            ' Same clearing for list 3 and CreatePic7; its startup settings are kept.
            CPlayer.PictureListBox15.Items.Clear()
            CreatePic7.CreatePictureBox1.Image = My.Resources.FinalArt2
            CPlayer.PiclistboxLbQty15.Text = CPlayer.PictureListBox15.Items.Count
            PicQty3.Text = FormatNumber(CPlayer.PictureListBox15.Items.Count, 0)

            PelneliaSelections3.Text = "PELNELIA PICTURES 3"
            My.Settings.PicSelectionTitle3 = PelneliaSelections3.Text
            My.Settings.Save()
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub addtoSenderList4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles addtoSenderList4.Click
        Try
            ' Same clearing for list 4 and CreatePic8; its startup settings are kept.
            CPlayer.PictureListBox16.Items.Clear()
            CreatePic8.CreatePictureBox1.Image = My.Resources.FinalArt2
            CPlayer.PiclistboxLbQty16.Text = CPlayer.PictureListBox16.Items.Count
            PicQty4.Text = FormatNumber(CPlayer.PictureListBox16.Items.Count, 0)

            PelneliaSelections4.Text = "PELNELIA PICTURES 4"
            My.Settings.PicSelectionTitle4 = PelneliaSelections4.Text
            My.Settings.Save()
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CloseSelector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSelector.Click
        Try
            ' Closing raises FormClosing, which fades the form out before it goes.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SaveFileDialog2_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        Try
            ' Writes PictureListBox14 one item per line, overwriting the chosen file, then sets
            ' SavedLinks2 before checking DefaultLoadList2 so that its handler accepts the check.
            Using w As New StreamWriter(SaveFileDialog2.FileName)
                Dim index As Integer
                For index = 0 To CPlayer.PictureListBox14.Items.Count - 1
                    w.WriteLine(CPlayer.PictureListBox14.Items(index))
                Next
            End Using
            SavedLinks2.Text = SaveFileDialog2.FileName
            DefaultLoadList2.CheckState = CheckState.Checked
            MsgBox("Saved." & vbCr & vbCr &
                   "Guardado.",
                   MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub SaveFileDialog3_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog3.FileOk
        Try
            ' Same save sequence for PictureListBox15, SavedLinks3 and DefaultLoadList3.
            Using w As New StreamWriter(SaveFileDialog3.FileName)
                Dim index As Integer
                For index = 0 To CPlayer.PictureListBox15.Items.Count - 1
                    w.WriteLine(CPlayer.PictureListBox15.Items(index))
                Next
            End Using
            SavedLinks3.Text = SaveFileDialog3.FileName
            DefaultLoadList3.CheckState = CheckState.Checked
            MsgBox("Saved." & vbCr & vbCr &
                   "Guardado.",
                   MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub SaveFileDialog4_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog4.FileOk
        Try
            ' Same save sequence for PictureListBox16, SavedLinks4 and DefaultLoadList4.
            Using w As New StreamWriter(SaveFileDialog4.FileName)
                Dim index As Integer
                For index = 0 To CPlayer.PictureListBox16.Items.Count - 1
                    w.WriteLine(CPlayer.PictureListBox16.Items(index))
                Next
            End Using
            SavedLinks4.Text = SaveFileDialog4.FileName
            DefaultLoadList4.CheckState = CheckState.Checked
            MsgBox("Saved." & vbCr & vbCr &
                   "Guardado.",
                   MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub DefaultLoadList3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultLoadList3.CheckedChanged
        Try
            ' Same exclusive-choice logic for list 3 with PicSelectionList3, PicSelectionTitle3
            ' and PicSelLoadStrt3.
            If DefaultLoadList3.CheckState = CheckState.Checked Then
                DefaultLoadList2.CheckState = CheckState.Unchecked
                DefaultLoadList.CheckState = CheckState.Unchecked
                DefaultLoadList4.CheckState = CheckState.Unchecked
                My.Settings.PicSelectionList2 = ""
                My.Settings.PicSelectionList1 = ""
                My.Settings.PicSelectionList4 = ""
                My.Settings.Save()
                If SavedLinks3.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." & vbCr &
                           "Copiar y Anejar el Archivo o Regrabar el Archivo.",
                           MsgBoxStyle.Information, "Pelnelia")
                    DefaultLoadList3.CheckState = CheckState.Unchecked
                Else
                    My.Settings.PicSelectionList3 = SavedLinks3.Text.ToString
                    My.Settings.PicSelectionTitle3 = PelneliaSelections3.Text
                    My.Settings.PicSelLoadStrt3 = True
                    My.Settings.Save()
                End If
            Else
                My.Settings.PicSelectionList3 = ""
                My.Settings.PicSelLoadStrt3 = False
                PelneliaSelections3.Text = "PELNELIA PICTURES 3"
                My.Settings.Save()
                DefaultLoadList3.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EraseAllLists_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseAllLists.Click
        Try
            ' Clears all four lists and resets their preview images and PicQty labels; titles,
            ' SavedLinks boxes and the startup settings are untouched, so a marked list still
            ' reloads at the next start.
            CPlayer.PictureListBox9.Items.Clear()
            CreatePic1.CreatePictureBox1.Image = My.Resources.FinalArt2
            CPlayer.PictureListBox14.Items.Clear()
            CreatePic6.CreatePictureBox1.Image = My.Resources.FinalArt2
            CPlayer.PictureListBox15.Items.Clear()
            CreatePic7.CreatePictureBox1.Image = My.Resources.FinalArt2
            CPlayer.PictureListBox16.Items.Clear()
            CreatePic8.CreatePictureBox1.Image = My.Resources.FinalArt2
            PicQty1.Text = FormatNumber(CPlayer.PictureListBox9.Items.Count, 0)
            PicQty2.Text = FormatNumber(CPlayer.PictureListBox14.Items.Count, 0)
            PicQty3.Text = FormatNumber(CPlayer.PictureListBox15.Items.Count, 0)
            PicQty4.Text = FormatNumber(CPlayer.PictureListBox16.Items.Count, 0)
            ' CPlayer's PiclistboxLbQty labels change here only through the CheckedChanged
            ' handlers of boxes that were checked.
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks_Click(sender As Object, e As EventArgs) Handles SavedLinks.Click
        Try
            ' Click and MouseLeave widen the path box to 399 so a long path shows; MouseHover
            ' narrows it to 200.
            SavedLinks.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks_MouseHover(sender As Object, e As EventArgs) Handles SavedLinks.MouseHover
        Try
            SavedLinks.Size = New System.Drawing.Size(200, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks_MouseLeave(sender As Object, e As EventArgs) Handles SavedLinks.MouseLeave
        Try
            SavedLinks.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks2_Click(sender As Object, e As EventArgs) Handles SavedLinks2.Click
        Try
            ' Same widening for SavedLinks2; its MouseHover narrows it back to 200.
            SavedLinks2.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks2_MouseHover(sender As Object, e As EventArgs) Handles SavedLinks2.MouseHover
        Try
            SavedLinks2.Size = New System.Drawing.Size(200, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks2_MouseLeave(sender As Object, e As EventArgs) Handles SavedLinks2.MouseLeave
        Try
            SavedLinks2.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks3_Click(sender As Object, e As EventArgs) Handles SavedLinks3.Click
        Try
            ' Same widening for SavedLinks3; its MouseHover narrows it back to 200.
            SavedLinks3.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks3_MouseHover(sender As Object, e As EventArgs) Handles SavedLinks3.MouseHover
        Try
            SavedLinks3.Size = New System.Drawing.Size(200, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks3_MouseLeave(sender As Object, e As EventArgs) Handles SavedLinks3.MouseLeave
        Try
            SavedLinks3.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks4_Click(sender As Object, e As EventArgs) Handles SavedLinks4.Click
        Try
            ' Same widening for SavedLinks4; its MouseHover narrows it back to 200.
            SavedLinks4.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks4_MouseHover(sender As Object, e As EventArgs) Handles SavedLinks4.MouseHover
        Try
            SavedLinks4.Size = New System.Drawing.Size(200, 21)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SavedLinks4_MouseLeave(sender As Object, e As EventArgs) Handles SavedLinks4.MouseLeave
        Try
            ' Widens SavedLinks4 to 399 again once the pointer leaves, undoing the hover width.
            SavedLinks4.Size = New System.Drawing.Size(399, 21)
        Catch ex As Exception
        End Try
    End Sub
End Class

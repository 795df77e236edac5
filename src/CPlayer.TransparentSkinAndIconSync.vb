' Keeps the main CPlayer form and its companion forms in step with one another. It loads a
' downloaded list of link lines into PlayerControl's master list box, copies them into nineteen
' more lists, and then starts every list at a random line. It switches this form and the player
' forms between a see-through borderless look and a normal framed one, shows or hides groups of
' toolbar icons, pictures and lists, and mirrors the transport icons onto each visible player
' form. It also runs a spoken web-search prompt and writes byte arrays to disk. The lists must be
' filled before LinksStartPosition runs, and most methods swallow every exception, so failures
' show up only as missing changes on screen.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads a text list and sends each line into PlayerControl.SenderListBox. That list box is
    ''' then copied into the other nineteen group lists, and LinksStartPosition picks the starting
    ''' entries.
    ''' </summary>
    Public Function ReturnTextFromURL500(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False) As List(Of String)
        ' The lines read below go to the list boxes, not into this list, so a successful call
        ' returns this list still empty.
        Dim file = New List(Of String)
        Try
            ' The request always goes to the fixed address written here, and the response is read
            ' as lines of text.
            Dim request = System.Net.WebRequest.Create("https://downloads.example/news/sites500.txt")
            Using response As System.Net.HttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream = response.GetResponseStream()
                    Using reader = New IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            ' Each line is trimmed first, so a line holding only spaces counts as
                            ' blank for the check below.
                            Dim line = reader.ReadLine().Trim()
                            ' Example: the lines "a", "  " and "b" add two items when
                            ' skipBlankLines is True, and three items ("a", "" and "b") when it is
                            ' False.
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' SenderListBox is not cleared before it is filled, so a
                                    ' second call appends the whole download again after the
                                    ' first.
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
            ' AddRange copies every item now in SenderListBox, including items left from earlier
            ' calls, and appends them to each group list without clearing it first.
            PlayerControl.SenderGroupBoxA.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxb.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxc.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxd.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxE.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxF.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxG.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxH.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxi.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxj.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxk.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxl.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxm.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxn.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxo.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxp.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxq.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxr.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxs.Items.AddRange(PlayerControl.SenderListBox.Items)

            ' This runs only after all twenty lists hold items, because it picks an index from
            ' each list's count.
            LinksStartPosition()
        Catch ex As Exception
            ' Any failure, whether in the request, the read or a list update, makes the method
            ' return Nothing instead of a list.
            file = Nothing
            ' On failure only the last group list gets a single fixed entry. Lines already added
            ' before the error stay in SenderListBox.
            PlayerControl.SenderGroupBoxs.Items.Add("newslinks.example")
        End Try
        Return file
    End Function
    ''' <summary>
    ''' Shows the count of each of the twenty link lists and starts each list at a random line, as
    ''' the start from a saved list does. The pop-out texts 1 to 8 then take the chosen lines of the
    ''' first eight lists.
    ''' </summary>
    Public Sub LinksStartPosition()
        Try
            ' Seeding from a fresh Guid's hash gives different picks even when two calls land in
            ' the same clock tick.
            Dim rand1 As New System.Random(Guid.NewGuid().GetHashCode())
            ' Option Strict is off, so each Integer count is converted to text for the label.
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
            ' Random.Next excludes its upper bound, so a list of 120 items gets an index from 0 to
            ' 119. An empty list gets 0, and setting that index throws. The empty Catch then ends
            ' the method there, leaving the later lists and pop-out texts unchanged.
            PlayerControl.SenderListBox.SelectedIndex = rand1.Next(0, PlayerControl.SenderListBox.Items.Count)
            PlayerControl.SenderGroupBoxA.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxA.Items.Count)
            PlayerControl.SenderGroupBoxb.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxb.Items.Count)
            PlayerControl.SenderGroupBoxc.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxc.Items.Count)
            PlayerControl.SenderGroupBoxd.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxd.Items.Count)
            PlayerControl.SenderGroupBoxE.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxE.Items.Count)
            PlayerControl.SenderGroupBoxF.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxF.Items.Count)
            PlayerControl.SenderGroupBoxG.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxG.Items.Count)
            PlayerControl.SenderGroupBoxH.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxH.Items.Count)
            PlayerControl.SenderGroupBoxi.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxi.Items.Count)
            PlayerControl.SenderGroupBoxj.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxj.Items.Count)
            PlayerControl.SenderGroupBoxk.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxk.Items.Count)
            PlayerControl.SenderGroupBoxl.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxl.Items.Count)
            PlayerControl.SenderGroupBoxm.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxm.Items.Count)
            PlayerControl.SenderGroupBoxn.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxn.Items.Count)
            PlayerControl.SenderGroupBoxo.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxo.Items.Count)
            PlayerControl.SenderGroupBoxp.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxp.Items.Count)
            PlayerControl.SenderGroupBoxq.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxq.Items.Count)
            PlayerControl.SenderGroupBoxr.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxr.Items.Count)
            PlayerControl.SenderGroupBoxs.SelectedIndex = rand1.Next(0, PlayerControl.SenderGroupBoxs.Items.Count)
            ' SelectedItem is read only after every index above has been set, so each pop-out text
            ' shows the random line chosen for its list.
            CreateText1.Text1.Text = PlayerControl.SenderListBox.SelectedItem.ToString
            CreateText2.Text1.Text = PlayerControl.SenderGroupBoxA.SelectedItem.ToString
            CreateText3.Text1.Text = PlayerControl.SenderGroupBoxb.SelectedItem.ToString
            CreateText4.Text1.Text = PlayerControl.SenderGroupBoxc.SelectedItem.ToString
            CreateText5.Text1.Text = PlayerControl.SenderGroupBoxd.SelectedItem.ToString
            CreateText6.Text1.Text = PlayerControl.SenderGroupBoxE.SelectedItem.ToString
            CreateText7.Text1.Text = PlayerControl.SenderGroupBoxF.SelectedItem.ToString
            CreateText8.Text1.Text = PlayerControl.SenderGroupBoxG.SelectedItem.ToString
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a search engine name and a search phrase, then speaks the phrase aloud. It opens
    ''' the engine's site in the browser and types the phrase into it. A Yes answer at the end
    ''' repeats the whole process; a No answer ends the program.
    ''' </summary>
    Public Sub weblinks()
        Try
            ' The VB InputBox returns an empty string when it is cancelled, so a cancel here acts
            ' like an empty engine name.
            Dim search_engine = InputBox("Enter Searcher." & Chr(13) & "Examples [Google - Bing - Yahoo - You Tube - Ask]" & Chr(13) & Chr(13) & "Entrar el Buscador." & Chr(13) & "Ejemplos [Google - Bing - Yahoo - You Tube - Ask]", "SEARCH LINKS", "")
            ' All spaces are removed, so "You Tube" becomes "YouTube". After that the Trim has no
            ' spaces left to strip.
            Dim searchername = search_engine.Replace(" ", "")
            Dim searcher = searchername.Trim(New [Char]() {" "c})

            Dim TextSearch = InputBox("What would you like me to find?" & Chr(13) & Chr(13) & "¿Qué le gustaría que le consiga?.", "Goto Links", "")
            ' The phrase loses its spaces as well, so "new songs" is both spoken and typed as
            ' "newsongs".
            Dim spts = TextSearch.Replace(" ", "")
            Dim mySpokenText = spts.Trim(New [Char]() {" "c})
            ' The SAPI voice is created through late-bound COM, and with default flags Speak
            ' returns only after the phrase has been spoken.
            Dim objVoice = CreateObject("SAPI.spvoice")
            objVoice.Speak(mySpokenText)

            Dim Address = searcher
            Dim str1 As String = "http://"
            Dim str22 As String = ".com"
            Dim str3 As String = str1 + Address + str22

            If (str3.Contains("http://.com")) Then
                System.Diagnostics.Process.Start("http://www.media-portal.example")
                If MessageBox.Show("Would you like to continue..." & Chr(13) & Chr(13) & "Desea continuar..." & Chr(13) & Chr(13), "SEARCH LINKS", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' When this recursive call returns, control falls through to the second prompt
                    ' below, so the question is asked again.
                    weblinks()
                Else
                    End
                End If
            Else
                ' Process.Start with a web address hands it to the default browser.
                System.Diagnostics.Process.Start(str3)
                ' This blocks the UI thread for seven seconds to give the browser time to load and
                ' take focus.
                System.Threading.Thread.Sleep(7000)
                ' SendKeys types into whichever window is active at that moment. Characters such
                ' as +, ^, %, ~, braces and parentheses are read by SendKeys as commands, not as
                ' plain text.
                SendKeys.Send(mySpokenText.ToString())
                SendKeys.Send("{Enter}")
            End If

            ' Each Yes starts a nested call, so the call stack grows by one frame with every
            ' further search.
            If MessageBox.Show("Would you like to continue..." & Chr(13) & Chr(13) & "Desea continuar..." & Chr(13) & Chr(13), "SEARCH LINKS", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                weblinks()
            Else
                End
            End If
        Catch ex As Exception
            ' Any exception from the prompts, the voice, the browser or SendKeys opens the
            ' fallback page and ends the method.
            System.Diagnostics.Process.Start("http://www.media-portal.example")
        End Try
    End Sub
    Public Sub keydwnRoutine()

    End Sub
    ''' <summary>
    ''' Makes this form see-through and borderless, removes the borders from the picture boxes and
    ''' chord lists, and colours the panels with the colour last held by ColorDialog1.
    ''' </summary>
    Public Sub startTransOn()
        Try
            Me.AllowTransparency = True
            ' With TransparencyKey and BackColor both black, the form's background becomes
            ' see-through. Any other pure-black pixel drawn on the form becomes see-through as
            ' well.
            Me.TransparencyKey = Color.Black
            BackColor = Color.Black
            BackgroundImage = Nothing
            ' With no border style, the form loses its title bar and sizing frame while this look
            ' is on.
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
            MainPictureChordM.BorderStyle = BorderStyle.None
            DjPicbox1.BorderStyle = BorderStyle.None
            DjPicbox2.BorderStyle = BorderStyle.None
            DjPicbox3.BorderStyle = BorderStyle.None
            DjPicbox4.BorderStyle = BorderStyle.None
            DjPicbox5.BorderStyle = BorderStyle.None
            DjPicbox6.BorderStyle = BorderStyle.None
            DjPicbox7.BorderStyle = BorderStyle.None
            DjPicbox8.BorderStyle = BorderStyle.None
            ChordsDJList1.BorderStyle = BorderStyle.None
            ChordsDJList2.BorderStyle = BorderStyle.None
            ChordsDJList3.BorderStyle = BorderStyle.None
            ChordsDJList4.BorderStyle = BorderStyle.None
            ChordsDJList5.BorderStyle = BorderStyle.None
            ChordsDJList6.BorderStyle = BorderStyle.None
            ChordsDJList7.BorderStyle = BorderStyle.None
            ChordsDJList8.BorderStyle = BorderStyle.None

            ' ColorDialog1.Color is whatever colour the dialog last returned, or its default if it
            ' has never been shown.
            DesignSoundPanel.BackColor = ColorDialog1.Color
            DesignSoundPanel.BackgroundImage = My.Resources.bgroundBlack

            ' The other forms only get a black background and AllowTransparency here; no
            ' TransparencyKey is set on them in this method.
            My.Forms.Player1.BackColor = Color.Black
            My.Forms.Player1.AllowTransparency = True
            My.Forms.Player2.BackColor = Color.Black
            My.Forms.Player2.AllowTransparency = True
            PlayerControl.BackColor = Color.Black
            PlayerControl.AllowTransparency = True

            GlobalfunctionsPanel.BackColor = ColorDialog1.Color
            PlayYourNamePanel.BackColor = ColorDialog1.Color
            PlayYourNAssigSndsPanel.BackColor = ColorDialog1.Color
            PictureHoverPanel.BackColor = ColorDialog1.Color
            WebAndPicturesPanel.BackColor = ColorDialog1.Color

            SongFunctionPanel.BackColor = ColorDialog1.Color
            LocationFuntionsPanel.BackColor = ColorDialog1.Color
            LocationFuntionsPanel.BackgroundImage = My.Resources.bgroundBlack
            ' The picture boxes take the chosen colour so they stand out against the see-through
            ' form.
            DjPicbox1.BackColor = ColorDialog1.Color
            DjPicbox2.BackColor = ColorDialog1.Color
            DjPicbox3.BackColor = ColorDialog1.Color
            DjPicbox4.BackColor = ColorDialog1.Color
            DjPicbox5.BackColor = ColorDialog1.Color
            DjPicbox6.BackColor = ColorDialog1.Color
            DjPicbox7.BackColor = ColorDialog1.Color
            DjPicbox8.BackColor = ColorDialog1.Color
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Switches the form back to a framed look: this form is no longer transparent, the background
    ''' image and borders return, and the panels turn black.
    ''' </summary>
    Public Sub StartTransOff()
        Try
            Me.AllowTransparency = False
            MainPictureChordM.Visible = True

            ' The background image comes back, replacing the Nothing that startTransOn set.
            BackgroundImage = My.Resources.bgroundBlack

            MainPictureChordM.BorderStyle = BorderStyle.FixedSingle

            ' Picture boxes get 3D borders and the chord lists get single-line borders, the styles
            ' startTransOn removed.
            DjPicbox1.BorderStyle = BorderStyle.Fixed3D
            DjPicbox2.BorderStyle = BorderStyle.Fixed3D
            DjPicbox3.BorderStyle = BorderStyle.Fixed3D
            DjPicbox4.BorderStyle = BorderStyle.Fixed3D
            DjPicbox5.BorderStyle = BorderStyle.Fixed3D
            DjPicbox6.BorderStyle = BorderStyle.Fixed3D
            DjPicbox7.BorderStyle = BorderStyle.Fixed3D
            DjPicbox8.BorderStyle = BorderStyle.Fixed3D

            ChordsDJList1.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList2.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList3.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList4.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList5.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList6.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList7.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList8.BorderStyle = BorderStyle.FixedSingle

            My.Forms.Player1.BackColor = Color.Black
            My.Forms.Player1.AllowTransparency = False
            My.Forms.Player2.BackColor = Color.Black
            My.Forms.Player2.AllowTransparency = False
            PlayerControl.BackColor = Color.Black
            PlayerControl.AllowTransparency = False

            ' The panels go to plain black here, not back to the ColorDialog1 colour used by
            ' startTransOn.
            DesignSoundPanel.BackColor = Color.Black
            GlobalfunctionsPanel.BackColor = Color.Black
            PlayYourNamePanel.BackColor = Color.Black
            PlayYourNAssigSndsPanel.BackColor = Color.Black
            PictureHoverPanel.BackColor = Color.Black
            WebAndPicturesPanel.BackColor = Color.Black

            SongFunctionPanel.BackColor = Color.Black
            LocationFuntionsPanel.BackColor = Color.Black
            ' Assigning Nothing to a Color gives Color.Empty, which makes each picture box take
            ' its back colour from its parent again.
            DjPicbox1.BackColor = Nothing
            DjPicbox2.BackColor = Nothing
            DjPicbox3.BackColor = Nothing
            DjPicbox4.BackColor = Nothing
            DjPicbox5.BackColor = Nothing
            DjPicbox6.BackColor = Nothing
            DjPicbox7.BackColor = Nothing
            DjPicbox8.BackColor = Nothing
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the toolbar, view and menu icons that TopControlsOff hides. The two methods name the
    ''' same controls, so a control added to one belongs in the other too.
    ''' </summary>
    Public Sub TopControsOn()
        Try
            PicContrlsIcon.Visible = True
            ViewAllFrontPictures.Visible = True
            PicWebPanel.Visible = True
            Functions.Visible = True
            tracksInf.Visible = True
            OpenMixingIcon.Visible = True
            SongFunctionAccessMnu.Visible = True
            AccessLocationSrc.Visible = True

            LoadAllWebPages.Visible = True
            ViewPlayNamesPnl.Visible = True
            MovingIcons.Visible = True
            PlayNamePanelAccess.Visible = True
            StopIconMoving.Visible = True
            CloseCollageM.Visible = True
            IconProfSelect.Visible = True
            IconSimpSelect.Visible = True
            cmChangeSz.Visible = True
            cmChangeSz2.Visible = True

            oneplayerview.Visible = True
            twoplayerview.Visible = True
            eightplayerview.Visible = True

            playbview1.Visible = True
            playbview2.Visible = True
            playbview3.Visible = True
            playbview4.Visible = True
            playbview5.Visible = True
            playbview6.Visible = True
            playbview7.Visible = True
            playbview8.Visible = True

            PicturesMainSel.Visible = True
            Me.ConfigMainSel.Visible = True
            PlayersMainSel.Visible = True
            MiscMainSel.Visible = True
            HelpMainSel.Visible = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides the icon set that TopControsOn shows.
    ''' </summary>
    Public Sub TopControlsOff()
        Try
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
            Me.ConfigMainSel.Visible = False
            PlayersMainSel.Visible = False
            MiscMainSel.Visible = False
            HelpMainSel.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes the byte array to filepath. The False argument replaces any existing file instead of
    ''' appending to it.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim resData = DirectCast(file, Byte())
            ' A file value that is not exactly Byte() fails the cast, and that failure is silently
            ' ignored.
            My.Computer.FileSystem.WriteAllBytes(filepath, resData, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' FileMode.Create makes a new file or empties an existing one. Writing a Byte() through
    ''' BinaryWriter stores the raw bytes with no length prefix, and closing the writer flushes them
    ''' to disk. Any error is swallowed.
    ''' </summary>
    Public Sub filesave(ByVal sender() As Byte, ByVal FileName As String)
        Try
            Dim fs As New System.IO.FileStream(FileName, IO.FileMode.Create)
            Dim abc As New System.IO.BinaryWriter(fs)

            abc.Write(sender)
            abc.Close()
            fs.Close()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Copies the visibility of this form's play, pause and unpause icons, and the state of its
    ''' repeat checkbox, onto each visible player form. Run it after a transport state changes so
    ''' the player forms match.
    ''' </summary>
    Public Sub matchPlayersIcons()
        ' Reading My.Forms.Player1 creates the default instance if none exists yet. A new instance
        ' is not visible, so its block is skipped, and hidden players are only brought up to date
        ' on a later call.
        If My.Forms.Player1.Visible = True Then
            If playselec1.Visible = True Then
                My.Forms.Player1.MainPlay.Visible = True
            Else
                My.Forms.Player1.MainPlay.Visible = False
            End If

            If Pause1.Visible = True Then
                My.Forms.Player1.MainPause.Visible = True
            Else
                My.Forms.Player1.MainPause.Visible = False
            End If

            If Unpause1.Visible = True Then
                My.Forms.Player1.MainUnpause.Visible = True
            Else
                My.Forms.Player1.MainUnpause.Visible = False
            End If

            ' Player 1 tests Checked, which is also True for an Indeterminate checkbox. Players 2
            ' to 8 test CheckState, which counts only a fully checked box.
            If RepeatCB1.Checked = True Then
                My.Forms.Player1.MainRepeat.Visible = False
                My.Forms.Player1.MainUnRepeater.Visible = True
            Else
                My.Forms.Player1.MainRepeat.Visible = True
            End If
        End If

        If My.Forms.Player2.Visible = True Then
            If playselec2.Visible = True Then
                My.Forms.Player2.MainPlay.Visible = True
            Else
                My.Forms.Player2.MainPlay.Visible = False
            End If

            If Pause2.Visible = True Then
                My.Forms.Player2.MainPause.Visible = True
            Else
                My.Forms.Player2.MainPause.Visible = False
            End If

            If Unpause2.Visible = True Then
                My.Forms.Player2.MainUnpause.Visible = True
            Else
                My.Forms.Player2.MainUnpause.Visible = False
            End If

            If RepeatCB2.CheckState = CheckState.Checked Then
                My.Forms.Player2.MainRepeat.Visible = False
                My.Forms.Player2.MainUnRepeater.Visible = True
            Else
                My.Forms.Player2.MainRepeat.Visible = True
            End If
        End If

        If My.Forms.Player3.Visible = True Then
            If playselec3.Visible = True Then
                My.Forms.Player3.MainPlay.Visible = True
            Else
                My.Forms.Player3.MainPlay.Visible = False
            End If

            If Pause3.Visible = True Then
                My.Forms.Player3.MainPause.Visible = True
            Else
                My.Forms.Player3.MainPause.Visible = False
            End If

            If Unpause3.Visible = True Then
                My.Forms.Player3.MainUnpause.Visible = True
            Else
                My.Forms.Player3.MainUnpause.Visible = False
            End If

            If RepeatCB3.CheckState = CheckState.Checked Then
                My.Forms.Player3.MainRepeat.Visible = False
                My.Forms.Player3.MainUnRepeater.Visible = True
            Else
                My.Forms.Player3.MainRepeat.Visible = True
            End If
        End If

        If My.Forms.Player4.Visible = True Then
            If playselec4.Visible = True Then
                My.Forms.Player4.MainPlay.Visible = True
            Else
                My.Forms.Player4.MainPlay.Visible = False
            End If

            If Pause4.Visible = True Then
                My.Forms.Player4.MainPause.Visible = True
            Else
                My.Forms.Player4.MainPause.Visible = False
            End If

            If Unpause4.Visible = True Then
                My.Forms.Player4.MainUnpause.Visible = True
            Else
                My.Forms.Player4.MainUnpause.Visible = False
            End If

            If RepeatCB4.CheckState = CheckState.Checked Then
                My.Forms.Player4.MainRepeat.Visible = False
                My.Forms.Player4.MainUnRepeater.Visible = True
            Else
                My.Forms.Player4.MainRepeat.Visible = True
            End If
        End If

        If My.Forms.Player5.Visible = True Then
            If playselec5.Visible = True Then
                My.Forms.Player5.MainPlay.Visible = True
            Else
                My.Forms.Player5.MainPlay.Visible = False
            End If

            If Pause5.Visible = True Then
                My.Forms.Player5.MainPause.Visible = True
            Else
                My.Forms.Player5.MainPause.Visible = False
            End If

            If Unpause5.Visible = True Then
                My.Forms.Player5.MainUnpause.Visible = True
            Else
                My.Forms.Player5.MainUnpause.Visible = False
            End If

            If RepeatCB5.CheckState = CheckState.Checked Then
                My.Forms.Player5.MainRepeat.Visible = False
                My.Forms.Player5.MainUnRepeater.Visible = True
            Else
                My.Forms.Player5.MainRepeat.Visible = True
            End If
        End If

        If My.Forms.Player6.Visible = True Then
            If playselec6.Visible = True Then
                My.Forms.Player6.MainPlay.Visible = True
            Else
                My.Forms.Player6.MainPlay.Visible = False
            End If

            If Pause6.Visible = True Then
                My.Forms.Player6.MainPause.Visible = True
            Else
                My.Forms.Player6.MainPause.Visible = False
            End If

            If Unpause6.Visible = True Then
                My.Forms.Player6.MainUnpause.Visible = True
            Else
                My.Forms.Player6.MainUnpause.Visible = False
            End If

            If RepeatCB6.CheckState = CheckState.Checked Then
                My.Forms.Player6.MainRepeat.Visible = False
                My.Forms.Player6.MainUnRepeater.Visible = True
            Else
                My.Forms.Player6.MainRepeat.Visible = True
            End If
        End If

        If My.Forms.Player7.Visible = True Then
            If playselec7.Visible = True Then
                My.Forms.Player7.MainPlay.Visible = True
            Else
                My.Forms.Player7.MainPlay.Visible = False
            End If

            If Pause7.Visible = True Then
                My.Forms.Player7.MainPause.Visible = True
            Else
                My.Forms.Player7.MainPause.Visible = False
            End If

            If Unpause7.Visible = True Then
                My.Forms.Player7.MainUnpause.Visible = True
            Else
                My.Forms.Player7.MainUnpause.Visible = False
            End If

            If RepeatCB7.CheckState = CheckState.Checked Then
                My.Forms.Player7.MainRepeat.Visible = False
                My.Forms.Player7.MainUnRepeater.Visible = True
            Else
                My.Forms.Player7.MainRepeat.Visible = True
            End If
        End If

        ' The eighth player is reached through PlayerOcho directly, not through My.Forms, but it
        ' follows the same four rules as the others.
        If PlayerOcho.Visible = True Then
            If playselec8.Visible = True Then
                PlayerOcho.MainPlay.Visible = True
            Else
                PlayerOcho.MainPlay.Visible = False
            End If

            If Pause8.Visible = True Then
                PlayerOcho.MainPause.Visible = True
            Else
                PlayerOcho.MainPause.Visible = False
            End If

            If Unpause8.Visible = True Then
                PlayerOcho.MainUnpause.Visible = True
            Else
                PlayerOcho.MainUnpause.Visible = False
            End If

            If RepeatCB8.CheckState = CheckState.Checked Then
                PlayerOcho.MainRepeat.Visible = False
                PlayerOcho.MainUnRepeater.Visible = True
            Else
                PlayerOcho.MainRepeat.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Makes all eight picture boxes visible; HideFrontPictures undoes this.
    ''' </summary>
    Public Sub ViewFrontPictures()
        Try
            DjPicbox1.Visible = True
            DjPicbox2.Visible = True
            DjPicbox3.Visible = True
            DjPicbox4.Visible = True
            DjPicbox5.Visible = True
            DjPicbox6.Visible = True
            DjPicbox7.Visible = True
            DjPicbox8.Visible = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides the same eight picture boxes that ViewFrontPictures shows.
    ''' </summary>
    Public Sub HideFrontPictures()
        Try
            DjPicbox1.Visible = False
            DjPicbox2.Visible = False
            DjPicbox3.Visible = False
            DjPicbox4.Visible = False
            DjPicbox5.Visible = False
            DjPicbox6.Visible = False
            DjPicbox7.Visible = False
            DjPicbox8.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides all eight chord lists. No method in this class shows them again.
    ''' </summary>
    Public Sub hidePlayerslists()
        Try
            ChordsDJList1.Visible = False
            ChordsDJList2.Visible = False
            ChordsDJList3.Visible = False
            ChordsDJList4.Visible = False
            ChordsDJList5.Visible = False
            ChordsDJList6.Visible = False
            ChordsDJList7.Visible = False
            ChordsDJList8.Visible = False
        Catch ex As Exception

        End Try
    End Sub
End Class

' Loads media files into the ten lists of PlayerControl, starts a collage either through the video
' player path or through player 1, and arranges the CreatePic controls in one of seven randomly
' chosen layouts. MusicSelectionsCollage fills every list with the same files from three folders.
' It then gives each non-empty list a first selection, writes each list's count into its label and
' sets PlayerControl's start checkboxes. StartCollageFromVideoPlayer picks its path from SelQty1's
' text and the StartFromVideo check on the Menu form, while crlocations stores its random draw in
' the Menu form's rlab1 and reads it back to choose positions. Each method wraps its whole body in
' a Try with an empty Catch, so an error ends the method quietly, and Option Compare Text makes
' the string comparisons here case-insensitive.
Option Compare Text

Partial Public Class CPlayer
  Inherits System.Windows.Forms.Form

  Public Sub MusicSelectionsCollage()
    Try
      GlobalfunctionsPanel.Visible = False

      ' PlayerControl is shown and minimized before any list is filled, and minimized once more at
      ' the end after its checkboxes are set.
      PlayerControl.Show()
      PlayerControl.WindowState = FormWindowState.Minimized


      Me.WindowState = FormWindowState.Minimized


      PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked
      PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Checked

      Try

        ' A missing music or desktop folder makes GetFiles throw. The inner Catch then skips the
        ' remaining folders and all of the selection and count updates below, but the checkboxes
        ' after it are still set.
        Dim someFiles = My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic,
                                                   FileIO.SearchOption.SearchAllSubDirectories,
                                                   "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
        ' Each file is appended to all ten lists, so they hold the same entries in the same order;
        ' nothing clears the lists first, so a second call appends every file again.
        For Each someFile As String In someFiles
          PlayerControl.SenderListBox.Items.Add(someFile)
          PlayerControl.SenderGroupBoxA.Items.Add(someFile)
          PlayerControl.SenderGroupBoxb.Items.Add(someFile)
          PlayerControl.SenderGroupBoxc.Items.Add(someFile)
          PlayerControl.SenderGroupBoxd.Items.Add(someFile)
          PlayerControl.SenderGroupBoxE.Items.Add(someFile)
          PlayerControl.SenderGroupBoxF.Items.Add(someFile)
          PlayerControl.SenderGroupBoxG.Items.Add(someFile)
          PlayerControl.SenderGroupBoxH.Items.Add(someFile)
          PlayerControl.SenderGroupBoxi.Items.Add(someFile)
        Next

        ' Desktop files follow the music folder's files in each list, and the fixed folder's
        ' files, when present, come last.
        Dim someFilesc = My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
                                                   FileIO.SearchOption.SearchAllSubDirectories,
                                                   "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
        For Each somelFile As String In someFilesc
          PlayerControl.SenderListBox.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxA.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxb.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxc.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxd.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxE.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxF.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxG.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxH.Items.Add(somelFile)
          PlayerControl.SenderGroupBoxi.Items.Add(somelFile)
        Next

        Dim UserProfiled As String
        ' This folder is fixed rather than taken from the user profile. It is searched only when it
        ' exists.
        UserProfiled = ("C:\CmMusic")
        If My.Computer.FileSystem.DirectoryExists(UserProfiled) Then
          Dim someFilez = My.Computer.FileSystem.GetFiles(UserProfiled,
                                                    FileIO.SearchOption.SearchAllSubDirectories,
                                                    "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
          For Each somelFile As String In someFilez
            PlayerControl.SenderListBox.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxA.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxb.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxc.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxd.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxE.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxF.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxG.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxH.Items.Add(somelFile)
            PlayerControl.SenderGroupBoxi.Items.Add(somelFile)
          Next
        End If

        ' Under Option Strict Off, "-1" and "0" are converted to Integer. An empty list is left
        ' with no selection and its label shows "0".
        If PlayerControl.SenderListBox.SelectedIndex = "-1" AndAlso PlayerControl.SenderListBox.Items.Count > 0 Then
          PlayerControl.SenderListBox.SelectedIndex = "0"
        End If
        ' The Integer count is converted to text for the label; if the lists started empty and 12
        ' files were found, this label and the nine below all read "12".
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' The same select-then-count step repeats for each group list, so a list that already had
        ' a selection keeps it and only its label is refreshed.
        If PlayerControl.SenderGroupBoxA.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxA.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxA.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        If PlayerControl.SenderGroupBoxb.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxb.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxb.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        If PlayerControl.SenderGroupBoxc.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxc.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxc.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        If PlayerControl.SenderGroupBoxd.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxd.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxd.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        If PlayerControl.SenderGroupBoxE.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxE.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxE.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        If PlayerControl.SenderGroupBoxF.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxF.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxF.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        If PlayerControl.SenderGroupBoxG.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxG.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxG.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        If PlayerControl.SenderGroupBoxH.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxH.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxH.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        If PlayerControl.SenderGroupBoxi.SelectedIndex = "-1" AndAlso PlayerControl.SenderGroupBoxi.Items.Count > 0 Then
          PlayerControl.SenderGroupBoxi.SelectedIndex = "0"
        End If
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count

      Catch ex As Exception

      End Try

      ' ExtendToTPopOuts was already checked before the search; it is set again here together with
      ' the start and player 1 options.
      PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Checked
      PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked
      PlayerControl.SelectPlayer1.CheckState = CheckState.Checked

      PlayerControl.WindowState = FormWindowState.Minimized

    Catch ex As Exception
    End Try

  End Sub



  ''' <summary>
  ''' Starts the collage by one of two paths, chosen from SelQty1 and the StartFromVideo option on
  ''' the Menu form; when neither path's condition holds, nothing happens.
  ''' </summary>
  Public Sub StartCollageFromVideoPlayer()
    Try

      ' Both operands are strings, so this is a text comparison, not a numeric one: "3" > "0" is
      ' true and "0" > "0" is false. And evaluates both sides, unlike AndAlso.
      If SelQty1.Text > "0" And My.Forms.Menu.StartFromVideo.CheckState = CheckState.Checked Then
        SoundMediaTrackBar1.Value = 100
        ' Timer11 on the Menu form starts only when its FadeOutOpt option is checked; otherwise
        ' the trackbar is just set to 100.
        If My.Forms.Menu.FadeOutOpt.CheckState = CheckState.Checked Then
          My.Forms.Menu.Timer11.Start()
        End If
      Else
        ' The fallback path needs at least one item in ChordsDJList1; with an empty list the
        ' method does nothing.
        If ChordsDJList1.Items.Count > 0 Then
          player1()
          My.Forms.Menu.Unpause.Enabled = True
          cmplayer1.Visible = True
          ' Timer33 is started only when player 1's slider, CreatePic15.TrackBar1, is not already
          ' at 100.
          If CreatePic15.TrackBar1.Value <> 100 Then
            Timer33.Start()
          End If
          ' The fade-out and stop settings are written as text, "4" and "1", only after player1
          ' has been called and cmplayer1 made visible.
          fadeOutActionChk.CheckState = CheckState.Checked
          fadeOutAction.Text = "4"
          PlayerStopInput.Text = "1"
          stoplyerOption.CheckState = CheckState.Checked
        End If
      End If

    Catch ex As Exception
    End Try
  End Sub
  ''' <summary>
  ''' Moves CreatePic1 through CreatePic8, and CreatePic9 when CreateListBox1 has a selection, to
  ''' one of seven position sets picked at random.
  ''' </summary>
  Public Sub crlocations()
    Try
      ' Seeding from a new Guid's hash gives each call its own seed rather than relying on the
      ' default one.
      Dim rnd As New Random(Guid.NewGuid().GetHashCode())
      ' Random.Next excludes its upper bound, so this yields 1 to 7. The Integer is stored as "1"
      ' to "7", and the branches compare that text.
      My.Forms.Menu.rlab1.Text = rnd.Next(1, 8)
      ' Layouts 1 and 2 are mirrored chains: in 1, CreatePic1 starts at the bottom left (5, 658)
      ' and the chain climbs to (444, 309) before turning up-left to (98, 23); in 2, it starts at
      ' the top left (9, 6), reaches (510, 289) and returns to (5, 658).
      If My.Forms.Menu.rlab1.Text = "1" Then
        CreatePic1.Location = New Point(5, 658)
        CreatePic2.Location = New Point(124, 580)
        CreatePic3.Location = New Point(238, 490)
        CreatePic4.Location = New Point(349, 396)
        CreatePic5.Location = New Point(444, 309)
        CreatePic6.Location = New Point(353, 180)
        CreatePic7.Location = New Point(228, 101)
        CreatePic8.Location = New Point(98, 23)
        ' The empty Then branch means CreatePic9 is shown and moved only when CreateListBox1 has a
        ' selection; with SelectedIndex -1 it is not hidden and keeps its previous place and
        ' visibility.
        If CreateListBox1.SelectedIndex < 0 Then
        Else
          CreatePic9.Show()
          ' In this layout CreatePic9 takes CreatePic3's spot, (238, 490).
          CreatePic9.Location = New Point(238, 490)
        End If
      ElseIf My.Forms.Menu.rlab1.Text = "2" Then
        CreatePic1.Location = New Point(9, 6)
        CreatePic2.Location = New Point(187, 114)
        CreatePic3.Location = New Point(348, 198)
        CreatePic4.Location = New Point(510, 289)
        CreatePic5.Location = New Point(347, 396)
        CreatePic6.Location = New Point(236, 490)
        CreatePic7.Location = New Point(122, 581)
        CreatePic8.Location = New Point(5, 658)
        If CreateListBox1.SelectedIndex < 0 Then
        Else
          CreatePic9.Show()
          ' Here CreatePic9 sits on CreatePic8 at (5, 658), the end of the chain.
          CreatePic9.Location = New Point(5, 658)
        End If
      ElseIf My.Forms.Menu.rlab1.Text = "3" Then
        ' Layout 3 is a single diagonal from (8, 8) to (559, 483); layouts 5, 6 and 7 repeat
        ' exactly these eight points and also put CreatePic9 on CreatePic8, so four of the seven
        ' draws give the same positions.
        CreatePic1.Location = New Point(8, 8)
        CreatePic2.Location = New Point(97, 72)
        CreatePic3.Location = New Point(179, 144)
        CreatePic4.Location = New Point(243, 216)
        CreatePic5.Location = New Point(317, 285)
        CreatePic6.Location = New Point(399, 360)
        CreatePic7.Location = New Point(483, 417)
        CreatePic8.Location = New Point(559, 483)
        If CreateListBox1.SelectedIndex < 0 Then
        Else
          CreatePic9.Show()
          CreatePic9.Location = New Point(559, 483)
        End If
      ElseIf My.Forms.Menu.rlab1.Text = "4" Then
        ' Layout 4 splits into two diagonals: CreatePic1 to CreatePic5 step down-right from (16,
        ' 16) to (541, 400), and CreatePic6 to CreatePic8 start a second run at (12, 415) that
        ' CreatePic9 continues at (339, 644), its only position not shared with another picture.
        CreatePic1.Location = New Point(16, 16)
        CreatePic2.Location = New Point(151, 101)
        CreatePic3.Location = New Point(279, 208)
        CreatePic4.Location = New Point(415, 308)
        CreatePic5.Location = New Point(541, 400)
        CreatePic6.Location = New Point(12, 415)
        CreatePic7.Location = New Point(114, 487)
        CreatePic8.Location = New Point(216, 562)
        If CreateListBox1.SelectedIndex < 0 Then
        Else
          CreatePic9.Show()
          CreatePic9.Location = New Point(339, 644)
        End If
      ElseIf My.Forms.Menu.rlab1.Text = "5" Then
        CreatePic1.Location = New Point(8, 8)
        CreatePic2.Location = New Point(97, 72)
        CreatePic3.Location = New Point(179, 144)
        CreatePic4.Location = New Point(243, 216)
        CreatePic5.Location = New Point(317, 285)
        CreatePic6.Location = New Point(399, 360)
        CreatePic7.Location = New Point(483, 417)
        CreatePic8.Location = New Point(559, 483)
        If CreateListBox1.SelectedIndex < 0 Then
        Else
          CreatePic9.Show()
          CreatePic9.Location = New Point(559, 483)
        End If
      ElseIf My.Forms.Menu.rlab1.Text = "6" Then
        ' Only layouts 6 and 7 set CreatePic1's size, to 432 by 603 here and 850 by 603 in layout
        ' 7; no other layout resets it, so after one of these draws CreatePic1 keeps that size in
        ' later layouts.
        CreatePic1.Size = New Size(432, 603)
        CreatePic1.Location = New Point(8, 8)
        CreatePic2.Location = New Point(97, 72)
        CreatePic3.Location = New Point(179, 144)
        CreatePic4.Location = New Point(243, 216)
        CreatePic5.Location = New Point(317, 285)
        CreatePic6.Location = New Point(399, 360)
        CreatePic7.Location = New Point(483, 417)
        CreatePic8.Location = New Point(559, 483)
        If CreateListBox1.SelectedIndex < 0 Then
        Else
          CreatePic9.Show()
          CreatePic9.Location = New Point(559, 483)
        End If
      ElseIf My.Forms.Menu.rlab1.Text = "7" Then
        CreatePic1.Size = New Size(850, 603)
        CreatePic1.Location = New Point(8, 8)
        CreatePic2.Location = New Point(97, 72)
        CreatePic3.Location = New Point(179, 144)
        CreatePic4.Location = New Point(243, 216)
        CreatePic5.Location = New Point(317, 285)
        CreatePic6.Location = New Point(399, 360)
        CreatePic7.Location = New Point(483, 417)
        CreatePic8.Location = New Point(559, 483)
        If CreateListBox1.SelectedIndex < 0 Then
        Else
          CreatePic9.Show()
          CreatePic9.Location = New Point(559, 483)
        End If
      End If

    Catch

    End Try

  End Sub


End Class

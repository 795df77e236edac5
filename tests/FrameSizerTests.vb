Imports System.Drawing
Imports PELNELIA

' PictureFrameSizer (opened from CPlayer's PicFrameLoad) and RandomCreate.
Public Class FrameSizerTests
    Private Shared ReadOnly Press As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)

    ' The program's start: Menu's DoorUnlock opens CPlayer and its frames (once per process).
    Friend Shared Sub Start()
        Dim f = Global.PELNELIA.My.MyProject.Forms
        If f.CPlayer.Visible Then Return
        f.Menu.Show()
        Ui.Raise(f.Menu.DoorUnlock, "Click")
    End Sub

    ' Answers the modal windows of an InputBox cue: a text box gets the text and OK, any other
    ' modal window Yes.
    Private Shared Function TypeIntoInputBox(ByVal text As String) As System.Windows.Forms.Timer
        Dim typing As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler typing.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If Not box.Modal Then Continue For
                                        Dim input = box.Controls.OfType(Of TextBox)().FirstOrDefault()
                                        If input Is Nothing Then
                                            box.DialogResult = DialogResult.Yes
                                        Else
                                            input.Text = text
                                            box.DialogResult = DialogResult.OK
                                        End If
                                    Next
                                End Sub
        Return typing
    End Function

    ' Opens the frame control window as CPlayer does (a new one when fresh) with no resize running.
    Private Shared Function Sizer(Optional ByVal fresh As Boolean = False) As PictureFrameSizer
        Start()
        Dim f = Global.PELNELIA.My.MyProject.Forms
        If fresh Then f.PictureFrameSizer.Close()
        Ui.Raise(f.CPlayer.PicFrameLoad, "Click")
        Dim s = f.PictureFrameSizer
        s.Timer1.Stop() : s.Timer2.Stop() : s.Timer3.Stop() : s.Timer4.Stop()
        Return s
    End Function

    <Fact>
    Public Sub RightHandleWidensTheNumberedPopOutFrameWhileHeld()
        Ui.Run(Sub()
                   Dim s = Sizer(fresh:=True)
                   Assert.True(s.Visible)
                   Assert.True(s.PopOutPicRbtn.Checked)          ' the window's Load picks pop-outs
                   s.PicOption.Text = "3"
                   Dim frame = Global.PELNELIA.My.MyProject.Forms.CreatePic3
                   Dim w = frame.Width
                   Ui.Raise(s.FrameWidthRChange, "MouseDown", Press)
                   Assert.True(s.Timer1.Enabled)
                   Ui.Raise(s.Timer1, "Tick")
                   Assert.Equal(w + 5, frame.Width)
                   Ui.Raise(s.FrameWidthRChange, "MouseUp", Press)
                   Assert.False(s.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub NumbersOutsideTheTargetsRangeOnlyShowTheRange()
        Ui.Run(Sub()
                   Dim s = Sizer()
                   s.PopOutPicRbtn.Checked = True
                   s.PicOption.Text = "17"
                   Ui.Shown.Clear()
                   Ui.Raise(s.FrameWidthRChange, "MouseDown", Press)
                   Assert.False(s.Timer1.Enabled)
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("1 - 16"))
                   s.PicOption.Text = ""
                   Ui.Shown.Clear()
                   Ui.Raise(s.FrameWidthRChange, "MouseDown", Press)
                   Assert.False(s.Timer1.Enabled)
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("1 - 16"))
                   s.PicOption.Text = "16"
                   Ui.Raise(s.FrameWidthRChange, "MouseDown", Press)
                   Assert.True(s.Timer1.Enabled)
                   s.Timer1.Stop()
                   s.MainPicRbtn.Checked = True
                   s.PicOption.Text = "9"
                   Ui.Shown.Clear()
                   Ui.Raise(s.FrameBottomChange, "MouseDown", Press)
                   Assert.False(s.Timer4.Enabled)
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("1 - 8"))
                   s.PicOption.Text = "abc"
                   Ui.Shown.Clear()
                   Ui.Raise(s.FrameBottomChange, "MouseDown", Press)
                   Assert.False(s.Timer4.Enabled)
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("1 - 8"))
                   s.PopOutPicRbtn.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub ANumberOutOfRangeDuringAResizeStopsItAndSaysSoOnce()
        Ui.Run(Sub()
                   Dim s = Sizer()
                   Dim interval = s.Timer2.Interval
                   s.PopOutPicRbtn.Checked = True
                   s.PicOption.Text = "3"
                   Try
                       s.Timer2.Interval = 60000                  ' only the raised tick runs
                       Ui.Raise(s.FrameTopChange, "MouseDown", Press)
                       Assert.True(s.Timer2.Enabled)
                       s.PicOption.Text = "17"
                       Ui.Shown.Clear()
                       Ui.Raise(s.Timer2, "Tick")
                       Assert.False(s.Timer2.Enabled)
                       Assert.Single(Ui.Shown)
                   Finally
                       s.Timer2.Stop()
                       s.Timer2.Interval = interval
                   End Try
                   s.PicOption.Text = "3"
                   Ui.Raise(s.FrameWidthRChange, "MouseDown", Press)
                   Assert.True(s.Timer1.Enabled)
                   s.PicOption.Text = ""
                   Ui.Raise(s.FrameWidthRChange, "MouseUp", Press)
                   Assert.False(s.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheTargetButtonDecidesWhichFrameMoves()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   s.PopOutPicRbtn.Checked = True
                   s.PicOption.Text = "10"
                   Dim w = f.PLAYLISTCOLOR.Width
                   Ui.Raise(s.Timer1, "Tick")
                   Assert.Equal(w + 5, f.PLAYLISTCOLOR.Width)   ' pop-out 10 is PLAYLISTCOLOR
                   s.PicOption.Text = "2"
                   s.MainPicRbtn.Checked = True
                   w = f.CPlayer.DjPicbox2.Width
                   Ui.Raise(s.Timer3, "Tick")
                   Assert.Equal(w - 5, f.CPlayer.DjPicbox2.Width)
                   s.ExtPicRbtn.Checked = True
                   w = f.Screener.Pic2.Width
                   Ui.Raise(s.Timer1, "Tick")
                   Assert.Equal(w + 5, f.Screener.Pic2.Width)
               End Sub)
    End Sub

    <Fact>
    Public Sub OneClickPicksATargetOfEitherGroup()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   s.PopOutPicRbtn.Checked = True
                   s.MainPlayersViewRbtn.Checked = True          ' reads the second number box
                   Assert.True(s.MainPlayersViewRbtn.Checked)
                   Assert.False(s.PopOutPicRbtn.Checked)
                   s.PicOption2.Text = "4"
                   Dim h = f.CPlayer.cmplayer4.Height
                   Ui.Raise(s.Timer4, "Tick")
                   Assert.Equal(h + 5, f.CPlayer.cmplayer4.Height)
                   s.PopOutPicRbtn.Checked = True
                   Assert.True(s.PopOutPicRbtn.Checked)
                   Assert.False(s.MainPlayersViewRbtn.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReleasingTheTopOrBottomHandleStopsTheFlashResize()
        Ui.Run(Sub()
                   Dim s = Sizer()
                   s.FlashPicRbtn.Checked = True
                   Ui.Raise(s.FrameTopChange, "MouseDown", Press)
                   Assert.True(s.Timer2.Enabled)
                   Ui.Raise(s.FrameTopChange, "MouseUp", Press)
                   Assert.False(s.Timer2.Enabled)
                   Ui.Raise(s.FrameBottomChange, "MouseDown", Press)
                   Assert.True(s.Timer4.Enabled)
                   Ui.Raise(s.FrameBottomChange, "MouseUp", Press)
                   Assert.False(s.Timer4.Enabled)
                   s.PopOutPicRbtn.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub APictureDroppedOnAPopOutFrameIsShownScaled()
        Ui.Run(Sub()
                   Start()
                   Dim frame = Global.PELNELIA.My.MyProject.Forms.CreatePic11
                   frame.Show()
                   frame.CreatePictureBox1.Image = New Bitmap(8, 8)      ' the picture it held before
                   Dim red = Ui.MakeFile("frame11/red.png")
                   Using b As New Bitmap(40, 30), g = Graphics.FromImage(b)
                       g.Clear(Color.Red)
                       b.Save(red, System.Drawing.Imaging.ImageFormat.Png)
                   End Using
                   Ui.Raise(frame.CreatePictureBox1, "DragDrop", CPlayerStart.Drop(red))
                   Dim shown = CType(frame.CreatePictureBox1.Image, Bitmap)
                   Assert.Equal(New Size(320, 240), shown.Size)
                   Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(160, 120).ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub ACancelledMusicCueLeavesThePlaylistSelection()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   Dim list = f.CPlayer.CreateListBox3
                   list.Items.Clear()
                   list.Items.AddRange({"one.mp3", "two.mp3", "three.mp3"})
                   list.SelectedIndex = 0
                   f.CPlayer.SelQty3.Text = "3"
                   s.MusicCue.Checked = True
                   Ui.Answer = DialogResult.Yes               ' Yes to the cue; its text box closes without OK
                   Ui.Raise(f.CreatePic11.Panel1, "MouseDoubleClick", Press)
                   Ui.Answer = DialogResult.OK
                   s.MusicCue.Checked = False
                   Assert.Equal(0, list.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub AMusicCueThatFindsNothingLeavesThePlaylistSelection()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   Dim list = f.CPlayer.CreateListBox3
                   list.Items.Clear()
                   list.Items.AddRange({"one.mp3", "two.mp3", "three.mp3"})
                   list.SelectedIndex = 1
                   f.CPlayer.SelQty3.Text = "3"
                   s.MusicCue.Checked = True
                   ' Yes to the cue, then its text box gets a name no item holds and OK.
                   Dim typist = TypeIntoInputBox("no such song")
                   Ui.Answer = DialogResult.None              ' the typist answers, not the harness
                   Try
                       typist.Start()
                       Ui.Raise(f.CreatePic11.Panel1, "MouseDoubleClick", Press)
                   Finally
                       typist.Dispose()
                       Ui.Answer = DialogResult.OK
                       s.MusicCue.Checked = False
                   End Try
                   Assert.Equal("no such song", f.CPlayer.search.Text)
                   Assert.Equal(1, list.SelectedIndex)
               End Sub)
    End Sub

    ' The sizer's own cue (SelCue) on player 1's list, with the song listed twice: the cue goes
    ' one before the last copy it matched, not before the first one.
    <Fact>
    Public Sub ACueOfASongListedTwiceGoesBeforeItsLastCopy()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   Dim cp = f.CPlayer
                   Dim list = cp.ChordsDJList1
                   Dim kept = list.Items.Cast(Of Object)().ToArray()
                   list.Items.Clear()
                   list.Items.AddRange({"a.mp3", "song.mp3", "b.mp3", "song.mp3", "c.mp3"})
                   cp.randomItems.Checked = False : cp.randomplayers.Checked = False : cp.FadeOutInScnds.Checked = False
                   cp.ViewReprod1.Checked = True
                   Dim typist = TypeIntoInputBox("song")
                   Ui.Answer = DialogResult.None
                   Dim cued As Integer
                   Try
                       typist.Start()
                       Ui.Raise(s.SelCue, "Click")
                       cued = list.SelectedIndex
                   Finally
                       typist.Dispose()
                       Ui.Answer = DialogResult.OK
                       list.Items.Clear()
                       list.Items.AddRange(kept)
                   End Try
                   Assert.Equal("song", cp.search.Text)
                   Assert.Equal(3, cued)                      ' the list sorts: a, b, c, song, song
               End Sub)
    End Sub

    <Fact>
    Public Sub ScreenOnesAutoPlayCanPickTheLastVideoOfItsList()
        Ui.Run(Sub()
                   Start()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim screen = f.CreatePic2
                   Dim list = f.PlayerControl.ListBox1
                   list.Items.Clear()
                   list.Items.AddRange({Ui.MakeFile("screen1/a.avi"), Ui.MakeFile("screen1/b.avi")})
                   f.PelneliaSelect.RepeatVid.Checked = False
                   screen.cmplayer1.URL = CStr(list.Items(0))
                   Dim picked As New SortedSet(Of Integer)
                   For i = 1 To 40
                       screen.cmplayer1.Ctlcontrols.stop()      ' the video ends; the next tick picks another
                       Ui.Raise(screen.Timer5, "Tick")
                       picked.Add(list.SelectedIndex)
                   Next
                   screen.cmplayer1.URL = Nothing
                   list.Items.Clear()
                   Assert.Equal({0, 1}, picked.ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub ColourStyleAndBorderGoToTheNumberedFramesPanels()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   s.AllSimultaneousFrmClr.Checked = False
                   s.PicOptionColor.Text = "2"
                   Dim other = f.CreatePic3.Panel1.BackColor
                   s.ColorDialog1.Color = Color.Red
                   Ui.Answer = DialogResult.OK
                   Ui.Raise(s.ChngInnerFrmClrs, "Click")
                   Assert.Equal(Color.Red.ToArgb(), f.CreatePic2.Panel1.BackColor.ToArgb())
                   Assert.Equal(Color.Red.ToArgb(), f.CreatePic2.Panel4.BackColor.ToArgb())
                   Assert.Equal(other, f.CreatePic3.Panel1.BackColor)
                   Ui.Raise(s.PicStyle1, "Click")
                   Assert.Equal(ImageLayout.Stretch, f.CreatePic2.Panel1.BackgroundImageLayout)
                   Ui.Raise(s.BorderStyle1, "Click")
                   Assert.Equal(BorderStyle.Fixed3D, f.CreatePic2.Panel3.BorderStyle)
                   Ui.Raise(s.BorderStyleNone, "Click")
                   Assert.Equal(BorderStyle.None, f.CreatePic2.Panel3.BorderStyle)
               End Sub)
    End Sub

    ' A frame number typed as "02" passes the range check and so reaches frame 2, and a box that
    ' is not a number gets the range message.
    <Fact>
    Public Sub AFrameNumberTypedWithALeadingZeroStylesThatFrame()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   s.AllSimultaneousFrmClr.Checked = False
                   s.PicOptionColor.Text = "02"
                   f.CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.None
                   Ui.Raise(s.PicStyle2, "Click")
                   Assert.Equal(ImageLayout.Center, f.CreatePic2.Panel1.BackgroundImageLayout)
                   Ui.Raise(s.PicStyle3, "Click")
                   Assert.Equal(ImageLayout.Zoom, f.CreatePic2.Panel1.BackgroundImageLayout)
                   Ui.Raise(s.PicStyle4, "Click")
                   Assert.Equal(ImageLayout.Tile, f.CreatePic2.Panel1.BackgroundImageLayout)
                   f.CreatePic2.Panel3.BorderStyle = BorderStyle.None
                   Ui.Raise(s.BorderStyle2, "Click")
                   Assert.Equal(BorderStyle.FixedSingle, f.CreatePic2.Panel3.BorderStyle)
                   For Each button In {s.PicStyle3, s.BorderStyle2}
                       s.PicOptionColor.Text = ""
                       Ui.Shown.Clear()
                       Ui.Raise(button, "Click")
                       Assert.Contains(Ui.Shown, Function(m) m.Contains("Enter The Inner Frame Number from: 1 - 16"))
                   Next
                   s.PicOptionColor.Text = "2"
               End Sub)
    End Sub

    <Fact>
    Public Sub AutomaticFrameColourRecoloursTheDrawnFrameEveryTenTicks()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   s.AutomfrmColor.Checked = True
                   Assert.True(s.Timer6.Enabled)
                   s.PicOptionColor.Text = "7"
                   f.CreatePic7.Panel2.BackColor = Color.Empty
                   For i = 1 To 10
                       Ui.Raise(s.Timer6, "Tick")
                   Next
                   Assert.NotEqual(Color.Empty, f.CreatePic7.Panel2.BackColor)
                   Assert.False(s.Timer6.Enabled)
                   Assert.True(s.Timer7.Enabled)                  ' hands over to the next stage
                   s.AutomfrmColor.Checked = False
                   Assert.False(s.Timer7.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub RandomCreateTemplatePlacesTheFrames()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   Ui.Raise(s.LoadRandCreate, "Click")
                   Assert.True(f.RandomCreate.Visible)
                   f.CreatePic2.Size = New Size(123, 77)
                   Ui.Raise(f.RandomCreate.ScanBtn, "Click")
                   Assert.Contains(f.CreatePic2.Size, {New Size(270, 190), New Size(239, 443)})
                   Ui.Raise(s.RandLocation, "Click")
                   Assert.Equal(0, f.CreatePic1.Location.Y)          ' frame 1 keeps to the top edge
                   Assert.InRange(f.CreatePic1.Location.X, 0, 599)
                   f.RandomCreate.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PopOutTextIsShownWrittenColouredAndHidden()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   s.PopOutPicRbtn.Checked = True
                   s.TxtOption.Text = "5"
                   Ui.Raise(s.TxtCloser, "Click")
                   Assert.True(f.CreateText5.Visible)
                   s.PopOutTxtRbtn.Checked = True
                   s.ChngPoPoutTxt.Text = "Hola"
                   Assert.Equal("Hola", f.CreateText5.Text1.Text)
                   s.ColorDialog1.Color = Color.Navy
                   Ui.Raise(s.chngPopTextBckgColor, "Click")
                   Assert.Equal(Color.Navy.ToArgb(), f.CreateText5.BackColor.ToArgb())
                   s.PopOutPicRbtn.Checked = True
                   Ui.Raise(s.TxtViewer, "Click")
                   Assert.False(f.CreateText5.Visible)
                   s.TxtOption.Text = "17"
                   Ui.Shown.Clear()
                   Ui.Raise(s.TxtCloser, "Click")
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("1 - 16"))
               End Sub)
    End Sub

    <Fact>
    Public Sub InsideTextsAndPicturesOfTheMainFrameAreShownAndHidden()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   s.TxtOption2.Text = "7"
                   f.CreatePic1.MovingText7.Hide()
                   Ui.Raise(s.InsideTxtViewer, "Click")
                   Assert.True(f.CreatePic1.MovingText7.Visible)
                   Ui.Raise(s.InsideTxtCloser, "Click")
                   Assert.False(f.CreatePic1.MovingText7.Visible)
                   s.PicClos.Text = "12"
                   Ui.Raise(s.PictureBoxViewing, "Click")
                   Assert.True(f.CreatePic1.picpanel12.Visible)
                   Ui.Raise(s.PictureBoxHider, "Click")
                   Assert.False(f.CreatePic1.picpanel12.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub FadeOutKeepsTheShownFramesSizesAndPutsThemBack()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim s = Sizer()
                   f.CreatePic3.Show()
                   f.CreatePic3.Size = New Size(321, 210)
                   s.LineEffects.Checked = True
                   s.FadeOutEffect.Checked = True
                   Assert.False(s.LineEffects.Checked)            ' the two effects exclude each other
                   Assert.Equal(New Size(321, 210), Global.PELNELIA.My.MySettings.Default.CreateP3)
                   f.CreatePic3.Size = New Size(400, 300)
                   f.CreatePic3.Opacity = 0.3
                   s.FadeOutEffect.Checked = False
                   Assert.Equal(New Size(321, 210), f.CreatePic3.Size)
                   Assert.Equal(1.0, f.CreatePic3.Opacity)
               End Sub)
    End Sub
End Class

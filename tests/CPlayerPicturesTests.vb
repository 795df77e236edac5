Imports System.ComponentModel

' CPlayer's pictures, texts and windows, from the program's start: Menu's
' DoorUnlock opens CPlayer, then each test drives CPlayer's own handlers.
Friend Module CPlayerStart
    Private Opened As Boolean

    ' CPlayer opened as the program opens it, through Menu's DoorUnlock, once per process.
    Friend Function Open() As Global.PELNELIA.CPlayer
        If Not Opened Then
            Dim menu = Global.PELNELIA.My.MyProject.Forms.Menu
            menu.Show()
            Ui.Raise(menu.DoorUnlock, "Click")
            Opened = True
        End If
        Return Global.PELNELIA.My.MyProject.Forms.CPlayer
    End Function

    ' A small real picture file under the scratch folder.
    Friend Function MakePng(ByVal name As String) As String
        Dim p = Ui.MakeFile(name)
        Using b As New System.Drawing.Bitmap(4, 4)
            b.Save(p, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    ' The arguments of a drop of files from the file manager.
    Friend Function Drop(ParamArray files() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
    End Function

    ' Time for a picture box to finish loading its ImageLocation, which it does in the background,
    ' as the seconds between the program's timer ticks give it.
    Friend Sub Settle()
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
    End Sub

    Friend Function Items(ByVal list As ListBox) As Object()
        Return list.Items.Cast(Of Object)().ToArray()
    End Function
End Module

Public Class CPlayerPicturesTests
    ' Pictures dropped on list 1 are shown in DjPicbox1, and the timed change moves on.
    <Fact>
    Public Sub PictureListSlideshowShowsTheNextPictureOnEachTick()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = CPlayerStart.MakePng("slideshow/a.png"), b = CPlayerStart.MakePng("slideshow/b.png")
                   cp.PictureListBox1.Items.Clear()
                   Ui.Raise(cp.PictureListBox1, "DragDrop", CPlayerStart.Drop(a, b))
                   CPlayerStart.Settle()
                   Assert.Equal("2", cp.PiclistboxLbQty1.Text)
                   Assert.Equal(a, cp.CurrentFotoDisplaying.Text)
                   Dim first = cp.DjPicbox1.Image
                   Assert.NotNull(first)
                   cp.PicListTime1.Text = "5"
                   cp.PicChngeSel1.Checked = True
                   Assert.True(cp.Timer188.Enabled)
                   Ui.Raise(cp.Timer188, "Tick")
                   Assert.Equal(1, cp.PictureListBox1.SelectedIndex)
                   Assert.Equal(b, cp.CurrentFotoDisplaying.Text)
                   ' The picture shown before is released, so each change does not keep one more.
                   Assert.Throws(Of ArgumentException)(Function() first.Width)
                   cp.PicChngeSel1.Checked = False
               End Sub)
    End Sub

    ' Past the last picture the list starts over only with repeat on; else it stops.
    <Fact>
    Public Sub SlideshowPastTheLastPictureWrapsOnlyWithRepeat()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = CPlayerStart.MakePng("slidewrap/a.png"), b = CPlayerStart.MakePng("slidewrap/b.png")
                   cp.PictureListBox1.Items.Clear()
                   Ui.Raise(cp.PictureListBox1, "DragDrop", CPlayerStart.Drop(a, b))
                   cp.PicListTime1.Text = "5"
                   cp.PicChngeSel1.Checked = True
                   cp.PicListRepeat1.Checked = True
                   cp.PictureListBox1.SelectedIndex = 1
                   Ui.Raise(cp.Timer188, "Tick")
                   Assert.Equal(0, cp.PictureListBox1.SelectedIndex)
                   Assert.True(cp.Timer188.Enabled)
                   cp.PicListRepeat1.Checked = False
                   cp.PictureListBox1.SelectedIndex = 1
                   Ui.Raise(cp.Timer188, "Tick")
                   Assert.Equal(1, cp.PictureListBox1.SelectedIndex)
                   Assert.False(cp.Timer188.Enabled)
                   cp.PicChngeSel1.Checked = False
               End Sub)
    End Sub

    ' A faded step past the end of list 10 leaves its frame fully shown.
    <Fact>
    Public Sub FadedStepPastTheListEndLeavesTheFrameShown()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.PictureListBox10.Items.Clear()
                   cp.PictureListBox10.Items.Add(CPlayerStart.MakePng("fadestep/a.png"))
                   cp.PictureListBox10.SelectedIndex = 0
                   cp.PicListTime10.Text = "5"
                   cp.RandomPicMvmnts2.Checked = False
                   cp.PicListRepeat2.Checked = False
                   cp.ExtendPicsToPopOuts.Checked = True
                   cp.PicChngeSel10.Checked = True
                   cp.AddEffect2.Checked = True
                   Ui.Raise(cp.Timer198, "Tick")
                   cp.PicChngeSel10.Checked = False
                   cp.AddEffect2.Checked = False
                   cp.ExtendPicsToPopOuts.Checked = False
                   Assert.Equal(1.0, Global.PELNELIA.My.MyProject.Forms.CreatePic2.Opacity)
               End Sub)
    End Sub

    ' The ring's random pick on list 14 can land on the last picture and always leaves
    ' one selected.
    <Fact>
    Public Sub RingPickOnList14ReachesTheLastPicture()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.PictureListBox14.Items.Clear()
                   cp.PictureListBox14.Items.AddRange(New Object() {CPlayerStart.MakePng("ringpick/a.png"), CPlayerStart.MakePng("ringpick/b.png")})
                   Dim seen As New HashSet(Of Integer)
                   For i = 1 To 40
                       Ui.Raise(cp.Timer202, "Tick")
                       seen.Add(cp.PictureListBox14.SelectedIndex)
                   Next
                   cp.Timer203.Stop()
                   Assert.DoesNotContain(-1, seen)
                   Assert.Contains(1, seen)
               End Sub)
    End Sub

    ' A time that is not a number, typed while the show runs, does not send the show back
    ' to the first picture.
    <Fact>
    Public Sub SlideshowWithATimeThatIsNotANumberStillMovesOn()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = CPlayerStart.MakePng("slidetime/a.png"), b = CPlayerStart.MakePng("slidetime/b.png"), c = CPlayerStart.MakePng("slidetime/c.png")
                   cp.PictureListBox1.Items.Clear()
                   Ui.Raise(cp.PictureListBox1, "DragDrop", CPlayerStart.Drop(a, b, c))
                   cp.PicListTime1.Text = "5"
                   cp.PicChngeSel1.Checked = True
                   cp.PicListRepeat1.Checked = True
                   cp.PictureListBox1.SelectedIndex = 1
                   cp.PicListTime1.Text = "five"
                   Ui.Raise(cp.Timer188, "Tick")
                   Assert.Equal(2, cp.PictureListBox1.SelectedIndex)
                   Assert.True(cp.Timer188.Enabled)
                   cp.PicListRepeat1.Checked = False
                   cp.PicChngeSel1.Checked = False
               End Sub)
    End Sub

    ' The picture search of list 14 shows the picture it finds on list 14's own frame,
    ' CreatePic6.
    <Fact>
    Public Sub PictureSearchOnList14ShowsOnItsOwnFrame()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = CPlayerStart.MakePng("picfind/sea.png"), b = CPlayerStart.MakePng("picfind/hill.png")
                   cp.ExtendPicsToPopOuts.Checked = False
                   cp.PictureListBox14.Items.Clear()
                   cp.PictureListBox14.Items.AddRange({a, b})
                   cp.InstPictBox.Text = "hill"
                   Ui.Raise(cp.picturesearchbtn6, "Click")
                   Assert.Equal(b, Global.PELNELIA.My.MyProject.Forms.CreatePic6.CreatePictureBox1.ImageLocation)
               End Sub)
    End Sub

    ' A picture list written through the save dialog's FileOk and read back through the
    ' open dialog's FileOk, which leaves the file free for others to open.
    <Fact>
    Public Sub PictureListIsSavedToATextFileAndLoadedBack()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = CPlayerStart.MakePng("piclist/a.png"), b = CPlayerStart.MakePng("piclist/b.png")
                   Dim list = Path.Combine(Ui.Scratch, "piclist", "list2.txt")
                   cp.PictureListBox2.Items.Clear()
                   cp.PictureListBox2.Items.AddRange(New Object() {a, b})
                   cp.SaveFileDialog11.FileName = list
                   Ui.Raise(cp.SaveFileDialog11, "FileOk", New CancelEventArgs())
                   Assert.Equal(New String() {a, b}, File.ReadAllLines(list))
                   cp.PictureListBox2.Items.Clear()
                   cp.OpenFileDialog31.FileName = list
                   Ui.Raise(cp.OpenFileDialog31, "FileOk", New CancelEventArgs())
                   Assert.Equal(New Object() {a, b}, CPlayerStart.Items(cp.PictureListBox2))
                   Assert.Equal("2", cp.PiclistboxLbQty2.Text)
                   File.Open(list, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
               End Sub)
    End Sub

    ' A list written on Windows (CR LF) or here (LF) loads one clean path a line.
    <Fact>
    Public Sub PictureListLoadsCrLfAndLfFilesOneItemALine()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim crlf = Ui.MakeFile("piclist-lines/crlf.txt", "p1.png" & vbCrLf & "p2.png" & vbCrLf & vbCrLf)
                   Dim lf = Ui.MakeFile("piclist-lines/lf.txt", "p3.png" & vbLf & "p4.png" & vbLf)
                   cp.PictureListBox1.Items.Clear()
                   cp.OpenFileDialog30.FileName = crlf
                   Ui.Raise(cp.OpenFileDialog30, "FileOk", New CancelEventArgs())
                   cp.OpenFileDialog30.FileName = lf
                   Ui.Raise(cp.OpenFileDialog30, "FileOk", New CancelEventArgs())
                   Assert.Equal(New Object() {"p1.png", "p2.png", "p3.png", "p4.png"}, CPlayerStart.Items(cp.PictureListBox1))
                   Assert.Equal("4", cp.PiclistboxLbQty1.Text)
                   cp.PictureListBox1.Items.Clear()
               End Sub)
    End Sub

    ' A list that cannot be written, here into a folder that is not there, is reported.
    <Fact>
    Public Sub PictureListThatCannotBeWrittenSaysSo()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.PictureListBox2.Items.Clear()
                   cp.PictureListBox2.Items.Add(CPlayerStart.MakePng("piclist-nosave/a.png"))
                   cp.SaveFileDialog11.FileName = Path.Combine(Ui.Scratch, "piclist-nosave", "gone", "list2.txt")
                   Ui.Shown.Clear()
                   Ui.Raise(cp.SaveFileDialog11, "FileOk", New CancelEventArgs())
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("Not saved."))
                   Assert.DoesNotContain(Ui.Shown, Function(t) t.Contains("Guardado."))
               End Sub)
    End Sub

    ' Text list 1 saved through saveTxtList's dialog, loaded through its open dialog, and the
    ' chosen text shown on pop-out text frame 1.
    <Fact>
    Public Sub TextListIsSavedLoadedAndShownOnTheTextFrame()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim list = Path.Combine(Ui.Scratch, "textlist", "texts1.txt")
                   Directory.CreateDirectory(Path.GetDirectoryName(list))
                   cp.TextListBox1.Items.Clear()
                   cp.TextInputBox1.Text = "Hello"
                   Ui.Raise(cp.TextAddBox1, "Click")
                   cp.TextInputBox1.Text = "Good day"
                   Ui.Raise(cp.TextAddBox1, "Click")
                   cp.SaveFileDialog44.FileName = list
                   Ui.Raise(cp.SaveFileDialog44, "FileOk", New CancelEventArgs())
                   Assert.Equal(New String() {"Hello", "Good day"}, File.ReadAllLines(list))
                   cp.TextListBox1.Items.Clear()
                   cp.OpenFileDialog62.FileName = list
                   Ui.Raise(cp.OpenFileDialog62, "FileOk", New CancelEventArgs())
                   Assert.Equal(New Object() {"Hello", "Good day"}, CPlayerStart.Items(cp.TextListBox1))
                   Assert.Equal("2", cp.TextQtyBox1.Text)
                   cp.ExtendTextsToPopOuts.CheckState = CheckState.Unchecked
                   cp.ExtendTextsToPopOuts.CheckState = CheckState.Checked
                   cp.TextListBox1.SelectedIndex = 1
                   Assert.True(Global.PELNELIA.My.MyProject.Forms.CreateText1.Visible)
                   Assert.Equal("Good day", Global.PELNELIA.My.MyProject.Forms.CreateText1.Text1.Text)
               End Sub)
    End Sub

    ' Text list 2 saved into a folder that is not there says it was not saved.
    <Fact>
    Public Sub TextListThatCannotBeWrittenSaysSo()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.TextListBox2.Items.Clear()
                   cp.TextListBox2.Items.Add("Hello")
                   cp.SaveFileDialog45.FileName = Path.Combine(Ui.Scratch, "textlist-nosave", "gone", "texts2.txt")
                   Ui.Shown.Clear()
                   Ui.Raise(cp.SaveFileDialog45, "FileOk", New CancelEventArgs())
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("Not saved."))
                   Assert.DoesNotContain(Ui.Shown, Function(t) t.Contains("Guardado."))
               End Sub)
    End Sub

    ' Removing a text takes the selected entry, even where an earlier one holds the
    ' same text.
    <Fact>
    Public Sub RemovingATextTakesTheSelectedCopy()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.TextListBox2.Items.Clear()
                   cp.TextListBox2.Items.AddRange(New Object() {"Same", "Other", "Same"})
                   cp.TextListBox2.SelectedIndex = 2
                   Ui.Raise(cp.TextSubtrBox2, "Click")
                   Assert.Equal(New Object() {"Same", "Other"}, CPlayerStart.Items(cp.TextListBox2))
               End Sub)
    End Sub

    ' Ticking text list 5 with an empty timing box fills in the default and starts its
    ' timer.
    <Fact>
    Public Sub TextList5StartsWithAnEmptyTimingBox()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.TextSelectBox5.Checked = False
                   cp.TextTimingox5.Text = ""
                   cp.TextSelectBox5.Checked = True
                   Assert.Equal("9", cp.TextTimingox5.Text)
                   Assert.True(cp.Timer209.Enabled)
                   cp.TextSelectBox5.Checked = False
                   Assert.False(cp.Timer209.Enabled)
               End Sub)
    End Sub

    ' A time that is not a number, typed while text list 2 runs, stops its timer with a
    ' notice and keeps the text shown; only the end of the list starts it over.
    <Fact>
    Public Sub TextListWithATimeThatIsNotANumberStopsAndSaysSo()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.TextRandomChk1.Checked = False
                   cp.TextRepetirChk1.Checked = True
                   cp.TextListBox2.Items.Clear()
                   cp.TextListBox2.Items.AddRange({"one", "two", "three"})
                   cp.TextQtyBox2.Text = "3"
                   cp.TextTimingox2.Text = "5"
                   cp.TextSelectBox2.Checked = True
                   cp.TextListBox2.SelectedIndex = 1
                   cp.TextTimingox2.Text = "five"
                   Ui.Shown.Clear()
                   Ui.Raise(cp.Timer206, "Tick")
                   Assert.Equal(1, cp.TextListBox2.SelectedIndex)
                   Assert.False(cp.Timer206.Enabled)
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("Entre el tiempo del texto"))
                   cp.TextTimingox2.Text = "0"
                   cp.Timer206.Start()
                   Ui.Shown.Clear()
                   Ui.Raise(cp.Timer206, "Tick")
                   Assert.Equal(1, cp.TextListBox2.SelectedIndex)
                   Assert.False(cp.Timer206.Enabled)
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("Entre el tiempo del texto"))
                   cp.TextSelectBox2.Checked = False
                   cp.TextRepetirChk1.Checked = False
               End Sub)
    End Sub

    ' Scrolling turned on and off with only text list 2 ticked leaves banner 1's scroll timer alone.
    <Fact>
    Public Sub ScrollingWithTextList2LeavesBanner1Still()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.TextScrollingChk1.Checked = False
                   cp.TextSelectBox1.Checked = False
                   cp.Timer221.Stop()
                   cp.TextSelectBox2.Checked = True
                   cp.TextScrollingChk1.Checked = True
                   Assert.False(cp.Timer221.Enabled)
                   cp.TextScrollingChk1.Checked = False
                   cp.TextSelectBox2.Checked = False
               End Sub)
    End Sub

    ' Cancelling the background colour dialog of text 1 leaves the pop-out text's
    ' background as it was.
    <Fact>
    Public Sub CancelledBackColourLeavesThePopOutText()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim popOut = Global.PELNELIA.My.MyProject.Forms.CreateText1.Text1
                   cp.ExtendTextsToPopOuts.CheckState = CheckState.Checked
                   popOut.BackColor = System.Drawing.Color.Gold
                   Ui.Answer = DialogResult.Cancel
                   Try
                       Ui.Raise(cp.TextBackColor1, "Click")
                   Finally
                       Ui.Answer = DialogResult.OK
                   End Try
                   Assert.Equal(System.Drawing.Color.Gold, popOut.BackColor)
               End Sub)
    End Sub

    ' Cancelling the font dialog of text 1 leaves the pop-out text's font as it was.
    <Fact>
    Public Sub CancelledFontLeavesThePopOutText()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim popOut = Global.PELNELIA.My.MyProject.Forms.CreateText1.Text1
                   cp.ExtendTextsToPopOuts.CheckState = CheckState.Checked
                   Dim chosen As New System.Drawing.Font(System.Drawing.FontFamily.GenericSerif, 30)
                   popOut.Font = chosen
                   Ui.Answer = DialogResult.Cancel
                   Try
                       Ui.Raise(cp.TextSizeBox1, "Click")
                   Finally
                       Ui.Answer = DialogResult.OK
                   End Try
                   Assert.Same(chosen, popOut.Font)
               End Sub)
    End Sub

    ' The background list's timed change moves to the next picture on web preview frame 5, and
    ' past the last one wraps to the first with no second timer stepping the list.
    <Fact>
    Public Sub BackgroundGalleryShowsTheNextPictureOnEachTick()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = CPlayerStart.MakePng("gallery/a.png"), b = CPlayerStart.MakePng("gallery/b.png")
                   cp.BackGPictureListbox.Items.Clear()
                   Ui.Raise(cp.BackGPictureListbox, "DragDrop", CPlayerStart.Drop(a, b))
                   CPlayerStart.Settle()
                   Assert.Equal("2", cp.BAckGMainPicLbQty.Text)
                   cp.MainPicTimmingTxt.Text = "8"
                   cp.MainPicTimmingSel.Checked = True
                   Ui.Raise(cp.Timer365, "Tick")
                   Assert.Equal(1, cp.BackGPictureListbox.SelectedIndex)
                   Assert.Equal(b, Global.PELNELIA.My.MyProject.Forms.CreatePic5.CreatePictureBox1.ImageLocation)
                   Ui.Raise(cp.Timer365, "Tick")
                   Assert.Equal(0, cp.BackGPictureListbox.SelectedIndex)
                   Assert.False(cp.Timer196.Enabled)
                   cp.MainPicTimmingSel.Checked = False
               End Sub)
    End Sub

    ' Declining the one-hour default of the automatic picture search starts no pop-out picture
    ' change.
    <Fact>
    Public Sub DeclinedAutoPictureSearchLeavesThePopOutPicturesOff()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim time = cp.AutmSrchTimeSync.Text
                   cp.AutmSrchTimeSync.Text = ""
                   cp.PicChngeSel9.Checked = False
                   Ui.Answer = DialogResult.No
                   cp.AutmSearchPicChk.Checked = True
                   Ui.Answer = DialogResult.OK
                   cp.AutmSrchTimeSync.Text = time
                   Assert.False(cp.AutmSearchPicChk.Checked)
                   Assert.False(cp.PicChngeSel9.Checked)
               End Sub)
    End Sub

    ' The preview frame's arrows step one picture and stop at the first, and removing
    ' takes out the highlighted row even when the same picture is listed twice.
    <Fact>
    Public Sub BackgroundListStepsOneAndRemovesTheHighlightedRow()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim frame = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   Dim a = CPlayerStart.MakePng("gallery-step/a.png"), b = CPlayerStart.MakePng("gallery-step/b.png")
                   cp.BackGPictureListbox.Items.Clear()
                   cp.BackGPictureListbox.Items.AddRange(New Object() {a, b, a})
                   cp.BackGPictureListbox.SelectedIndex = 0
                   Ui.Raise(frame.NextPic, "Click")
                   Assert.Equal(1, cp.BackGPictureListbox.SelectedIndex)
                   Ui.Raise(frame.PreviousPic, "Click")
                   Ui.Raise(frame.PreviousPic, "Click")
                   Assert.Equal(0, cp.BackGPictureListbox.SelectedIndex)
                   cp.BackGPictureListbox.SelectedIndex = 2
                   Ui.Raise(cp.MainPicSubtr, "Click")
                   Assert.Equal(New Object() {a, b}, CPlayerStart.Items(cp.BackGPictureListbox))
                   cp.BackGPictureListbox.Items.Add(a)
                   cp.BackGPictureListbox.SelectedIndex = 2
                   Ui.Raise(frame.RemoveOnePic, "Click")
                   Assert.Equal(New Object() {a, b}, CPlayerStart.Items(cp.BackGPictureListbox))
               End Sub)
    End Sub

    ' Widget list 1 loaded through WidgPicAdd1's dialog, one item removed, one saved.
    <Fact>
    Public Sub WidgetListIsLoadedTrimmedAndItsPictureSaved()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = CPlayerStart.MakePng("widgets/a.png"), b = CPlayerStart.MakePng("widgets/b.png")
                   Dim list = Ui.MakeFile("widgets/widgets.txt", a & vbLf & b & vbLf)
                   cp.WidgListBox1.Items.Clear()
                   cp.OpenFileDialog54.FileName = list
                   Ui.Raise(cp.OpenFileDialog54, "FileOk", New CancelEventArgs())
                   Assert.Equal(New Object() {a, b}, CPlayerStart.Items(cp.WidgListBox1))
                   cp.WidgListBox1.SelectedIndex = 0
                   Ui.Raise(cp.WidgPicSubtr1, "Click")
                   Assert.Equal(New Object() {b}, CPlayerStart.Items(cp.WidgListBox1))
                   Assert.Equal("1", cp.WidgCount1.Text)
                   cp.WidgListBox1.SelectedIndex = 0
                   Ui.Raise(cp.WidgPicSave1, "Click")
                   Assert.Equal(b, Global.PELNELIA.My.MySettings.Default.WidgPicSav1)
                   Assert.Equal(b, cp.WidgSavedP1.Text)
               End Sub)
    End Sub

    ' A blank widget time stops the cycle with a notice and keeps the picture; only the
    ' end of the list starts it over (with repeat).
    <Fact>
    Public Sub WidgetCycleWithABlankTimeStopsAndKeepsItsPicture()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.WidgListBox1.Items.Clear()
                   cp.WidgListBox1.Items.AddRange({"w1.png", "w2.png", "w3.png"})
                   cp.WidgCount1.Text = "3"
                   cp.WidgSelectRndmChk.Checked = False
                   cp.WidgSelectRepeat.Checked = True
                   cp.WidgSelect1.Checked = True
                   cp.WidgListBox1.SelectedIndex = 1
                   cp.widgtme1.Text = ""
                   Ui.Shown.Clear()
                   Ui.Raise(cp.Timer307, "Tick")
                   Assert.Equal(1, cp.WidgListBox1.SelectedIndex)
                   Assert.False(cp.Timer307.Enabled)
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("Entre el tiempo del widget"))
                   cp.widgtme1.Text = "5"
                   cp.WidgListBox1.SelectedIndex = 2
                   Ui.Raise(cp.Timer307, "Tick")
                   Assert.Equal(0, cp.WidgListBox1.SelectedIndex)
                   Assert.True(cp.Timer307.Enabled)
                   cp.WidgSelect1.Checked = False
                   cp.WidgSelectRepeat.Checked = False
               End Sub)
    End Sub

    ' Pop-out picture and text frames open from CPlayer; frame 8's list plays on its player;
    ' a text frame takes the transparency colour.
    <Fact>
    Public Sub PopOutFramesOpenPlayAndTurnTransparent()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim forms = Global.PELNELIA.My.MyProject.Forms
                   Ui.Raise(cp.CollageFrame1, "Click")
                   Assert.True(forms.CreatePic1.Visible)
                   Ui.Raise(cp.CollageTxtFrame2, "Click")
                   Assert.True(forms.CreateText2.Visible)
                   Dim song = Ui.MakeFile("popout-sounds/song.mp3")
                   cp.CreateListBox8.Items.Clear()
                   cp.CreateListBox8.Items.Add(song)
                   cp.CreateListBox8.SelectedIndex = 0
                   cp.PlayInRndmMode.Checked = False
                   Ui.Raise(cp.SoundMediaPlay8, "Click")
                   Assert.Equal(song, forms.CreatePic16.cmplayer1.URL)
                   cp.TextTrans2.Checked = True
                   Assert.True(forms.CreateText2.AllowTransparency)
                   Assert.Equal(forms.CreateText2.BackColor, forms.CreateText2.TransparencyKey)
                   cp.TextTrans2.Checked = False
                   Assert.False(forms.CreateText2.AllowTransparency)
               End Sub)
    End Sub

    ' A pop-out frame set to move on its own still moves while its list's time box reads 0.
    <Fact>
    Public Sub AutoMovingFrameStillMovesWithATimeOfZero()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim frame = Global.PELNELIA.My.MyProject.Forms.CreatePic2
                   frame.Show()
                   frame.Location = New System.Drawing.Point(-500, -500)
                   cp.PicListTime10.Text = "0"
                   cp.PopOutAutoMovmnt.Checked = True
                   Ui.Raise(frame.Timer1, "Tick")
                   cp.PopOutAutoMovmnt.Checked = False
                   cp.PicListTime10.Text = "5"
                   Assert.NotEqual(New System.Drawing.Point(-500, -500), frame.Location)
               End Sub)
    End Sub

    ' Play in random mode before the list's count is shown (quantity label still empty)
    ' plays nothing and stops the player's timers, on players 1 and 2.
    <Fact>
    Public Sub RandomPlayBeforeTheCountIsShownStopsQuietly()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim song = Ui.MakeFile("popout-sounds/random.mp3")
                   cp.PlayInRndmMode.Checked = True
                   cp.CreateListBox1.Items.Clear()
                   cp.CreateListBox1.Items.Add(song)
                   cp.CreateListBox1.SelectedIndex = 0
                   cp.SelQty1.Text = ""
                   Ui.Raise(cp.SoundMediaPlay1, "Click")
                   Assert.False(cp.Timer110.Enabled)
                   cp.CreateListBox2.Items.Clear()
                   cp.CreateListBox2.Items.Add(song)
                   cp.CreateListBox2.SelectedIndex = 0
                   cp.SelQty2.Text = ""
                   Ui.Raise(cp.SoundMediaPlay2, "Click")
                   Assert.False(cp.Timer111.Enabled)
                   cp.PlayInRndmMode.Checked = False
               End Sub)
    End Sub

    ' The same on list 6 through a double-click on its only entry: nothing plays, the
    ' player's timers stop, and no error escapes.
    <Fact>
    Public Sub RandomDoubleClickBeforeTheCountIsShownStopsQuietly()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.PlayInRndmMode.Checked = True
                   cp.CreateListBox6.Items.Clear()
                   cp.CreateListBox6.Items.Add(Ui.MakeFile("popout-sounds/random6.mp3"))
                   cp.CreateListBox6.SelectedIndex = 0
                   cp.SelQty6.Text = ""
                   Ui.Raise(cp.CreateListBox6, "DoubleClick")
                   cp.PlayInRndmMode.Checked = False
                   Assert.False(cp.Timer115.Enabled)
               End Sub)
    End Sub

    ' The collage windows open from CPlayer.
    <Fact>
    Public Sub CollageWindowsOpenFromCPlayer()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim forms = Global.PELNELIA.My.MyProject.Forms
                   Ui.Raise(cp.YouCreateCollage, "Click")
                   Assert.True(forms.CollagesSaved.Visible)
                   Assert.True(forms.CollagesSavedTexts.Visible)
                   Assert.True(forms.PictureFrameSizer.Visible)
                   Ui.Raise(cp.AccessExtCollageI, "Click")
                   Assert.True(forms.collage.Visible)
                   Ui.Raise(cp.CollageSenderOn, "Click")
                   Assert.True(forms.PlayerControl.Visible)
               End Sub)
    End Sub

    ' The external screen window shows its picture full size.
    <Fact>
    Public Sub ExternalScreenOpensWithItsPicture()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Ui.Raise(cp.AccessOutSideMon, "Click")
                   Dim screener = Global.PELNELIA.My.MyProject.Forms.Screener
                   Assert.True(screener.Visible)
                   Assert.Equal(DockStyle.Fill, screener.ScreenPic.Dock)
                   Assert.False(screener.MainCmMediaPlayer.Visible)
               End Sub)
    End Sub

    ' A front picture goes to the typed X and Y, not to its height box.
    <Fact>
    Public Sub FrontPictureLandsAtTheTypedPosition()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.FrontPicchk2.Checked = True
                   cp.FrontPicX2.Text = "40"
                   cp.FrontPicY2.Text = "60"
                   cp.FrontPicH2.Text = "90"
                   Ui.Raise(cp.FrntPicLocSv2, "Click")
                   Assert.Equal(New System.Drawing.Point(40, 60), cp.DjPicbox2.Location)
                   Assert.Equal("60", Global.PELNELIA.My.MySettings.Default.FrontPicY2)
               End Sub)
    End Sub

    ' A front picture size that is not a number is not saved, and the user is told so.
    <Fact>
    Public Sub FrontPictureSizeThatIsNotANumberIsReported()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.FrntPicZoom1.Checked = True
                   cp.FrontPicW1.Text = "wide"
                   cp.FrontPicH1.Text = "90"
                   Ui.Shown.Clear()
                   Ui.Raise(cp.FrntPicSZSv1, "Click")
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("No se pudo guardar"))
                   cp.FrntPicZoom1.Checked = False
               End Sub)
    End Sub

    ' Movies dropped on the flash list are counted and one is removed again.
    <Fact>
    Public Sub FlashListTakesDroppedMoviesAndRemovesOne()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = Ui.MakeFile("flash/a.swf"), b = Ui.MakeFile("flash/b.swf")
                   cp.FlashListBox.Items.Clear()
                   Ui.Raise(cp.FlashListBox, "DragDrop", CPlayerStart.Drop(a, b))
                   Assert.Equal("2", cp.FlsQty.Text)
                   Ui.Raise(cp.flshEliminatebtn, "Click")
                   Assert.Equal(New Object() {b}, CPlayerStart.Items(cp.FlashListBox))
                   Assert.Equal("1", cp.FlsQty.Text)
               End Sub)
    End Sub
End Class

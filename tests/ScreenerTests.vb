Imports System.Drawing

' Screener, the external screen: the parts on the screen itself (its main player list, the
' pictures Pic1-8, the moving picture gadget), through the handlers of the program's own forms.
' The front presentation is MenuTests' test.
Public Class ScreenerTests
    Private Shared ReadOnly Property Screener As Global.PELNELIA.Screener
        Get
            Return Global.PELNELIA.My.MyProject.Forms.Screener
        End Get
    End Property

    Private Shared Function FileDrop(ByVal ParamArray paths() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, paths), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
    End Function

    Private Shared Function Picture(ByVal name As String) As String
        Dim p = Path.Combine(Ui.Scratch, name)
        Using b As New Bitmap(8, 6)
            b.Save(p, Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    ' Raises the event of a control whose handler opens a file dialog, and chooses the file in it.
    Friend Shared Sub RaiseChoosing(ByVal target As Object, ByVal eventName As String, ByVal fileName As String)
        Ui.Files.Enqueue(fileName)
        Ui.Raise(target, eventName)
    End Sub

    ' The screen as CPlayer's ViewExtPlayerContr leaves it: shown, its list empty, the picture view on.
    Private Shared Sub FreshScreen()
        Screener.Show()
        Screener.MainListBox1.Items.Clear()
        Screener.MainListRepeat.Checked = False
        Screener.RandmMPSelChk.Checked = False
        Screener.MainCmMediaPlayer.URL = ""
        Screener.ScreenPic.Dock = DockStyle.Fill
        Screener.ScreenPic.Visible = True
        Screener.MainCmMediaPlayer.Dock = DockStyle.None
        Screener.MainCmMediaPlayer.Visible = False
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub MainListFromTheDialogPlaysOnTheScreen()
        Ui.Run(Sub()
                   FreshScreen()
                   Ui.Raise(Screener.ScreenPic, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                   Assert.True(Screener.PlayerPanel.Visible)
                   Assert.True(Screener.PlayerPanel.Width > Screener.GroupBox16.Right)
                   Dim a = Ui.MakeFile("screen/a.mp3")
                   RaiseChoosing(Screener.MainAddSelect, "Click", a)
                   Assert.Equal(New Object() {a}, Screener.MainListBox1.Items.Cast(Of Object).ToArray())
                   Assert.Equal("1", Screener.MainListBoxQty.Text)
                   Ui.Raise(Screener.MainListBox1, "DoubleClick")
                   Assert.Equal(a, Screener.MainCmMediaPlayer.URL)
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, Screener.MainCmMediaPlayer.playState)
                   Assert.True(Screener.MainCmMediaPlayer.Visible)
                   Assert.False(Screener.ScreenPic.Visible)
                   Screener.Timer154.Stop()
                   Screener.Timer155.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub PicturesAreDroppedOnAndDraggedAcrossTheScreen()
        Ui.Run(Sub()
                   FreshScreen()
                   Screener.Pic3.Visible = True
                   Screener.Pic3.Bounds = New Rectangle(10, 10, 120, 90)
                   Dim first = Picture("pic3.png")
                   Ui.Raise(Screener.Pic3, "DragDrop", FileDrop(first, Picture("other.png")))
                   Assert.Equal(first, Screener.Pic3.ImageLocation)
                   Ui.Raise(Screener.Pic3, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 20, 20, 0))
                   Ui.Raise(Screener.Pic3, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 50, 35, 0))
                   Assert.Equal(New Point(40, 25), Screener.Pic3.Location)
                   Assert.Equal(New Size(120, 90), Screener.Pic3.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub GadgetDoubleClickSwapsPicturesAndVideo()
        Ui.Run(Sub()
                   FreshScreen()
                   Dim click = New MouseEventArgs(MouseButtons.Left, 2, 3, 3, 0)
                   Ui.Raise(Screener.ScrnMovPicGadget, "MouseDoubleClick", click)
                   Assert.True(Screener.MainCmMediaPlayer.Visible)
                   Assert.Equal(DockStyle.Fill, Screener.MainCmMediaPlayer.Dock)
                   Assert.False(Screener.ScreenPic.Visible)
                   Ui.Raise(Screener.ScrnMovPicGadget, "MouseDoubleClick", click)
                   Assert.True(Screener.ScreenPic.Visible)
                   Assert.Equal(DockStyle.Fill, Screener.ScreenPic.Dock)
                   Assert.False(Screener.MainCmMediaPlayer.Visible)
               End Sub)
    End Sub

    ' With PictureFrameSizer's "External Pictures" chosen, a press and move resize the picture to
    ' the pointer; once released, moving does not resize or move it. "Widgets - Apps" does the
    ' same for a widget.
    <Fact>
    Public Sub PictureIsResizedOnlyWhileExternalPicturesIsChosenAndPressed()
        Ui.Run(Sub()
                   FreshScreen()
                   Dim pic = Screener.Pic5
                   pic.Visible = True
                   pic.Bounds = New Rectangle(30, 30, 100, 80)
                   Global.PELNELIA.My.MyProject.Forms.PictureFrameSizer.ExtPicRbtn.Checked = True
                   Try
                       Ui.Raise(pic, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 98, 78, 0))
                       Ui.Raise(pic, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 150, 120, 0))
                       Assert.Equal(New Rectangle(30, 30, 150, 120), pic.Bounds)
                       Ui.Raise(pic, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 150, 120, 0))
                       Ui.Raise(pic, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 60, 0))
                       Assert.Equal(New Rectangle(30, 30, 150, 120), pic.Bounds)
                       Dim widget = Screener.Widget5
                       widget.Bounds = New Rectangle(30, 30, 100, 80)
                       Global.PELNELIA.My.MyProject.Forms.PictureFrameSizer.WidgetPicRbtn.Checked = True
                       Ui.Raise(widget, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 98, 78, 0))
                       Ui.Raise(widget, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 150, 120, 0))
                       Assert.Equal(New Rectangle(30, 30, 150, 120), widget.Bounds)
                       Ui.Raise(widget, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 150, 120, 0))
                       Ui.Raise(widget, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 60, 0))
                       Assert.Equal(New Rectangle(30, 30, 150, 120), widget.Bounds)
                   Finally
                       Global.PELNELIA.My.MyProject.Forms.PictureFrameSizer.ExtPicRbtn.Checked = False
                       Global.PELNELIA.My.MyProject.Forms.PictureFrameSizer.WidgetPicRbtn.Checked = False
                   End Try
               End Sub)
    End Sub

    ' Drops of anything but files are refused by the screen's drop targets, and a refused drop
    ' changes nothing.
    <Fact>
    Public Sub OnlyFileDropsAreTaken()
        Ui.Run(Sub()
                   FreshScreen()
                   Dim text = New DragEventArgs(New DataObject(DataFormats.Text, "x"), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                   Ui.Raise(Screener.Pic1, "DragEnter", text)
                   Assert.Equal(DragDropEffects.None, text.Effect)
                   Ui.Raise(Screener.MainListBox1, "DragOver", text)
                   Assert.Equal(DragDropEffects.None, text.Effect)
                   Dim files = FileDrop(Picture("screen.png"))
                   Ui.Raise(Screener.ScreenPic, "DragEnter", files)
                   Assert.Equal(DragDropEffects.All, files.Effect)
                   Dim before = Screener.ScrnMovPicGadget.ImageLocation
                   Ui.Raise(Screener.ScrnMovPicGadget, "DragDrop", text)
                   Assert.Equal(before, Screener.ScrnMovPicGadget.ImageLocation)
               End Sub)
    End Sub

    ' A selection that fails to play moves the list on to the next one, not past it.
    <Fact>
    Public Sub FailedSelectionMovesOnToTheNext()
        Ui.Run(Sub()
                   FreshScreen()
                   Dim good = Ui.MakeFile("screen/good.mp3")
                   Ui.Raise(Screener.MainListBox1, "DragDrop", FileDrop(Path.Combine(Ui.Scratch, "screen/missing.mp3"), good, Ui.MakeFile("screen/after.mp3")))
                   Assert.Equal(0, Screener.MainListBox1.SelectedIndex)
                   Ui.Raise(Screener.MainListBox1, "DoubleClick")
                   Assert.Equal(1, Screener.MainListBox1.SelectedIndex)
                   Assert.Equal(good, Screener.MainCmMediaPlayer.URL)
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, Screener.MainCmMediaPlayer.playState)
                   Screener.Timer154.Stop()
                   Screener.Timer155.Stop()
               End Sub)
    End Sub

    ' With random play on and the list emptied by removing its last track, the list's timer and
    ' Play find nothing to play and stop quietly.
    <Fact>
    Public Sub RandomPlayOnAnEmptiedListStopsQuietly()
        Ui.Run(Sub()
                   FreshScreen()
                   Dim a = Ui.MakeFile("screen/r.mp3")
                   Screener.MainListBox1.Items.Add(a)
                   Screener.MainListBox1.SelectedIndex = 0
                   Screener.MainCmMediaPlayer.URL = a
                   Screener.RandmMPSelChk.Checked = True
                   Try
                       Ui.Raise(Screener.MainRemoveSelect, "Click")
                       Assert.Equal("0", Screener.MainListBoxQty.Text)
                       Screener.MainCmMediaPlayer.Ctlcontrols.stop()
                       Screener.Timer154.Start()
                       Screener.Timer155.Start()
                       Ui.Raise(Screener.Timer154, "Tick")
                       Assert.False(Screener.Timer154.Enabled)
                       Assert.False(Screener.Timer155.Enabled)
                       Ui.Raise(Screener.MainPlay, "Click")
                       Assert.False(Screener.Timer154.Enabled)
                   Finally
                       Screener.Timer154.Stop()
                       Screener.Timer155.Stop()
                       Screener.RandmMPSelChk.Checked = False
                   End Try
               End Sub)
    End Sub

    ' CPlayer's "Enlarge / Reduce Screen's Extended Picture" boxes act on hover only on the picture
    ' numbered in PicMonEnlrgSel; a number outside 1-8 is refused with a message.
    <Fact>
    Public Sub HoverResizesOnlyThePictureNumberedInCPlayer()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   FreshScreen()
                   Screener.Pic2.Size = New Size(100, 80)
                   Screener.Pic3.Size = New Size(100, 80)
                   cp.RszPicsMnFrmWth1.Checked = True
                   cp.PicMonEnlrgSel.Text = "3"
                   Try
                       Ui.Raise(Screener.Pic3, "MouseHover")
                       Ui.Raise(Screener.Pic2, "MouseHover")
                       Assert.Equal(New Size(105, 80), Screener.Pic3.Size)
                       Assert.Equal(New Size(100, 80), Screener.Pic2.Size)
                       cp.PicMonEnlrgSel.Text = "9"
                       Ui.Shown.Clear()
                       Ui.Raise(Screener.Pic3, "MouseHover")
                       Assert.Contains(Ui.Shown, Function(s) s.Contains("Enter Picture Frame from: 1 - 8"))
                       Assert.Equal(New Size(105, 80), Screener.Pic3.Size)
                   Finally
                       cp.RszPicsMnFrmWth1.Checked = False
                       cp.PicMonEnlrgSel.Text = ""
                   End Try
               End Sub)
    End Sub

    ' CPlayer's "Extend to the External Player Screen" disables the picture and browser calls
    ' while it is on; unticked after the main playlist was emptied, it enables them again.
    <Fact>
    Public Sub ScreenPlayerUntickedOnAnEmptiedListEnablesTheOtherCalls()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   FreshScreen()
                   cp.ScreenPlayerCall.Checked = False
                   cp.MainListBox1.Items.Clear()
                   Ui.Raise(cp.MainListBox1, "DragDrop", FileDrop(Ui.MakeFile("screen/main.mp3")))
                   Try
                       cp.ScreenPlayerCall.Checked = True
                       Assert.False(cp.ScreenPictureCall.Enabled)
                       Assert.False(cp.ScreenBrowserCall.Enabled)
                       Ui.Raise(cp.MainRemoveSelect, "Click")
                       Assert.Equal("0", cp.MainListBoxQty.Text)
                       Ui.Shown.Clear()
                       cp.ScreenPlayerCall.Checked = False
                       Assert.True(cp.ScreenPictureCall.Enabled)
                       Assert.True(cp.ScreenBrowserCall.Enabled)
                       Assert.Empty(Ui.Shown)
                   Finally
                       cp.ScreenPlayerCall.Checked = False
                       cp.ScreenPictureCall.Enabled = True
                       cp.ScreenBrowserCall.Enabled = True
                   End Try
               End Sub)
    End Sub

    ' With CPlayer's "Design Sound" on, double-clicking widget 8 plays the sound chosen in list 8
    ' on CreatePic16's player, at list 8's volume.
    <Fact>
    Public Sub Widget8DoubleClickPlaysListEightsSound()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   FreshScreen()
                   Dim song = Ui.MakeFile("screen/widget8.mp3")
                   cp.CreateListBox8.Items.Clear()
                   cp.CreateListBox8.Items.Add(song)
                   cp.CreateListBox8.SelectedIndex = 0
                   cp.SoundMediaTrackBar8.Value = 30
                   cp.ActivateDSound.Checked = True
                   Try
                       Ui.Raise(Screener.Widget8, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 3, 3, 0))
                       Dim player = Global.PELNELIA.My.MyProject.Forms.CreatePic16.cmplayer1
                       Assert.Equal(song, player.URL)
                       Assert.Equal(30, player.settings.volume)
                   Finally
                       cp.ActivateDSound.Checked = False
                       cp.Timer117.Stop()
                       cp.Timer125.Stop()
                   End Try
               End Sub)
    End Sub

    ' Repeat and random play exclude each other; removing all selections also turns random off.
    <Fact>
    Public Sub RepeatAndRandomExcludeEachOther()
        Ui.Run(Sub()
                   FreshScreen()
                   Screener.RandmMPSelChk.Checked = True
                   Screener.MainListRepeat.Checked = True
                   Assert.False(Screener.RandmMPSelChk.Checked)
                   Screener.RandmMPSelChk.Checked = True
                   Assert.False(Screener.MainListRepeat.Checked)
                   Screener.MainListBox1.Items.Add("x.mp3")
                   Ui.Raise(Screener.EliminatePlayAll, "Click")
                   Assert.Equal(0, Screener.MainListBox1.Items.Count)
                   Assert.Equal("0", Screener.MainListBoxQty.Text)
                   Assert.False(Screener.RandmMPSelChk.Checked)
               End Sub)
    End Sub
End Class

' The small windows: widgets, FormOpacity, ControlReset's compact collage and the selection
' lists of SelectionsLinks, through the program's own handlers.
Public Class SmallWindowsTests
    Implements IClassFixture(Of ContentServerFixture)

    Private ReadOnly Content As ContentServerFixture

    Public Sub New(ByVal content As ContentServerFixture)
        Me.Content = content
    End Sub

    Private Shared ReadOnly Property Forms As Global.PELNELIA.My.MyProject.MyForms
        Get
            Return Global.PELNELIA.My.MyProject.Forms
        End Get
    End Property

    ' A double-click fades the widget and queues its link for Timer1 (about a second later).
    ' Timer1 is stopped here: under Mono a shell-opened link raises Win32Exception, so it is not
    ' let tick in the test's message loop.
    <Fact>
    Public Sub WidgetDoubleClickFadesAndQueuesItsLink()
        Ui.Run(Sub()
                   Dim w = Forms.ANIMALS
                   w.Show()
                   Try
                       Assert.False(w.Timer1.Enabled)
                       Ui.Raise(w.CreatePictureBox1, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                       Assert.True(w.Timer1.Enabled)
                       Assert.Equal(1.0, w.Opacity)
                   Finally
                       w.Timer1.Stop()
                   End Try
               End Sub)
    End Sub

    ' A link roll of 8 to 10 opens the link the server gives in the widget's NewsPageLink.txt (2, 3),
    ' a link of its own for each widget. Under Mono a shell-opened "www...." name is run from the
    ' PATH, so a stand-in of that name on the PATH writes down which link was opened.
    <Fact>
    Public Sub WidgetOpensTheDownloadedLink()
        Dim bin = Path.Combine(Ui.Scratch, "links-bin")
        Dim opened = Path.Combine(bin, "opened.log")
        Directory.CreateDirectory(bin)
        File.WriteAllText(opened, "")
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim widgets As New List(Of String), seen As New List(Of String)
        Ui.Run(Sub()
                   Dim foodSize = Forms.FOOD.Size
                   For Each w In {(Forms.CreatePic24.Timer1, "createpic24", "files.example/frames/NewsPageLink"),
                                  (Forms.CreatePic20.Timer1, "createpic20", "files.example/links/NewsPageLink"),
                                  (Forms.CreatePic22.Timer1, "createpic22", "files.example/links/NewsPageLink"),
                                  (Forms.CreatePic23.Timer1, "createpic23", "files.example/newslinks/NewsPageLink"),
                                  (Forms.CreatePic26.Timer1, "createpic26", "downloads.example/links/NewsPageLink"),
                                  (Forms.ANIMALS.Timer1, "animals", "links.example/news/PageLink"),
                                  (Forms.NEWS.Timer1, "news", "downloads.example/feeds/NewsPageLink"),
                                  (Forms.FOOD.Timer1, "food", "files.example/links/NewsPageLink"),
                                  (Forms.EDUCATION.Timer1, "education", "files.example/links/NewsPageLink"),
                                  (Forms.SocialMedias.Timer1, "socialmedias", "files.portal.example/NewsPageLink")}
                       Dim site = "." & w.Item2 & ".example"
                       widgets.Add(w.Item2)
                       For Each n In {"", "2", "3"}
                           Content.Serve(w.Item3 & n & ".txt", "page" & n & site)
                           Dim script = Path.Combine(bin, "www.page" & n & site)
                           File.WriteAllText(script, "#!/bin/sh" & vbLf & "basename ""$0"" >> """ & opened & """" & vbLf)
                           Process.Start("chmod", "+x """ & script & """").WaitForExit()
                       Next
                       ' The roll is random: ticked until one of 8 to 10 (three in ten) has come.
                       For i = 1 To 100
                           Ui.Raise(w.Item1, "Tick")
                           Threading.Thread.Sleep(50)
                           If File.ReadAllLines(opened).Any(Function(l) l.EndsWith(site)) Then seen.Add(w.Item2) : Exit For
                       Next
                   Next
                   ' A link tick leaves the widget's size alone.
                   Assert.Equal(foodSize, Forms.FOOD.Size)
               End Sub)
        Assert.Equal(widgets, seen)
    End Sub

    ' Opacity = (Maximum - Value + 1) / 100 on the window chosen by the radio buttons.
    <Fact>
    Public Sub SliderSetsTheChosenWindowsOpacity()
        Ui.Run(Sub()
                   Dim f = Forms.FormOpacity
                   f.Show()
                   f.ExtMonControlRbtn.Checked = True
                   f.MainTrackBar.Value = 40
                   Ui.Raise(f.MainTrackBar, "Scroll")
                   Assert.Equal("61%", f.LabelOpacity.Text)
                   Assert.Equal(0.61, Forms.Screener.Opacity, 2)
                   f.MainTrackBar.Value = f.MainTrackBar.Maximum
                   Ui.Raise(f.MainTrackBar, "Scroll")
                   Assert.Equal("0%", f.LabelOpacity.Text)
                   Forms.Screener.Opacity = 1
               End Sub)
    End Sub

    ' Pop-out frames are picked by number, 1 to 16; a number out of range, or none,
    ' is refused with a message.
    <Fact>
    Public Sub PopOutFrameOpacityTakesOnlyFrames1To16()
        Ui.Run(Sub()
                   Dim f = Forms.FormOpacity
                   f.Show()
                   f.PopOutPicsRbtn.Checked = True
                   f.MainTrackBar.Value = 50
                   f.PicOption.Text = "17"
                   Ui.Shown.Clear()
                   Ui.Raise(f.MainTrackBar, "Scroll")
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Enter Pop Out Picture from: 1 - 16"))
                   f.PicOption.Text = ""                      ' the box as the window opens
                   Ui.Shown.Clear()
                   Ui.Raise(f.MainTrackBar, "Scroll")
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Enter Pop Out Picture from: 1 - 16"))
                   f.PicOption.Text = "2"
                   Ui.Raise(f.MainTrackBar, "Scroll")
                   Assert.Equal(0.51, Forms.CreatePic2.Opacity, 2)
                   Forms.CreatePic2.Opacity = 1
               End Sub)
    End Sub

    ' A frame strip held while the frame options change (pop-out to main pictures, grow to stop)
    ' still stops its height and thickness timers when it is released.
    <Fact>
    Public Sub ReleasingAFrameStripStopsItsTimersAfterTheOptionsChanged()
        Ui.Run(Sub()
                   Dim s = Forms.PictureFrameSizer
                   Dim w = Forms.ViewSelector
                   w.Show()
                   Dim press As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                   Try
                       s.PopOutPicRbtn.Checked = True
                       s.ResizeIFrameInc.Checked = True
                       Ui.Raise(w.Panel2, "MouseDown", press)
                       Assert.True(w.Timer3.Enabled)
                       Assert.True(w.Timer4.Enabled)
                       s.MainPicRbtn.Checked = True
                       s.StopFrmResizing.Checked = True
                       Assert.False(s.PopOutPicRbtn.Checked)
                       Assert.False(s.ResizeIFrameInc.Checked)
                       Ui.Raise(w.Panel2, "MouseUp", press)
                       Assert.False(w.Timer3.Enabled)
                       Assert.False(w.Timer4.Enabled)
                       s.ResizeIFrameReduc.Checked = True
                       Ui.Raise(w.Panel1, "MouseDown", press)
                       Assert.True(w.Timer4.Enabled)
                       s.StopFrmResizing.Checked = True
                       Ui.Raise(w.Panel1, "MouseUp", press)
                       Assert.False(w.Timer4.Enabled)
                   Finally
                       w.Timer3.Stop() : w.Timer4.Stop()
                       s.StopFrmResizing.Checked = False
                       s.ResizeIFrameInc.Checked = False
                       s.ResizeIFrameReduc.Checked = False
                       s.PopOutPicRbtn.Checked = True
                   End Try
               End Sub)
    End Sub

    ' Stop lays CPlayer out in its compact row and stops the icon movement; Start sets it moving.
    <Fact>
    Public Sub ControlResetStopsAndStartsTheCompactCollage()
        Ui.Run(Sub()
                   Dim c = Forms.ControlReset
                   Dim p = Forms.CPlayer
                   c.Show()
                   Ui.Raise(c.StopCollagebtn, "Click")
                   Assert.True(c.StartCollageBtn.Visible)
                   Assert.False(c.StopCollagebtn.Visible)
                   Assert.Equal(CheckState.Unchecked, p.MainContInMovmnt.CheckState)
                   Assert.Equal(New Drawing.Point(10, 10), p.Location)
                   Assert.False(p.Timer367.Enabled)
                   Ui.Raise(c.StartCollageBtn, "Click")
                   Assert.True(c.StopCollagebtn.Visible)
                   Assert.Equal(CheckState.Checked, p.MainContInMovmnt.CheckState)
                   Assert.True(p.Timer367.Enabled)
                   Ui.Raise(c.StopCollagebtn, "Click")
                   p.movingP1.Checked = False
               End Sub)
    End Sub

    ' A saved selection list is written one path per line, marked as the startup list, and read
    ' into CPlayer's list 1 when the window opens again.
    <Fact>
    Public Sub SavedSelectionListIsLoadedAtTheNextOpening()
        Ui.Run(Sub()
                   Dim s = Forms.SelectionsLinks
                   s.Show()
                   s.SenderListBox.Items.Clear()
                   s.SenderListBox.Items.AddRange(New Object() {"C:\CmMusic\a.mp3", "C:\CmMusic\b.mp3"})
                   Dim saved = Path.Combine(Ui.Scratch, "selections1.txt")
                   s.SaveFileDialog1.FileName = saved
                   Ui.Raise(s.SaveFileDialog1, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Equal(New String() {"C:\CmMusic\a.mp3", "C:\CmMusic\b.mp3"}, File.ReadAllLines(saved))
                   Assert.Equal(saved, Global.PELNELIA.My.MySettings.Default.SelectionList1)
                   s.Close()
                   Forms.CPlayer.ChordsDJList1.Items.Clear()
                   Forms.SelectionsLinks.Show()
                   Assert.Equal(New Object() {"C:\CmMusic\a.mp3", "C:\CmMusic\b.mp3"}, Forms.CPlayer.ChordsDJList1.Items.Cast(Of Object).ToArray())
                   Forms.SelectionsLinks.DefaultLoadList.Checked = False
                   Forms.SelectionsLinks.Close()
               End Sub)
    End Sub

    ' A selection list saved into a folder that is not there says it was not saved.
    <Fact>
    Public Sub SelectionListThatCannotBeWrittenSaysSo()
        Ui.Run(Sub()
                   Dim s = Forms.SelectionsLinks
                   s.Show()
                   s.SenderListBox.Items.Clear()
                   s.SenderListBox.Items.Add("C:\CmMusic\a.mp3")
                   s.SaveFileDialog1.FileName = Path.Combine(Ui.Scratch, "selections-nosave", "gone", "selections1.txt")
                   Ui.Shown.Clear()
                   Ui.Raise(s.SaveFileDialog1, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("Not saved."))
                   Assert.DoesNotContain(Ui.Shown, Function(t) t.Contains("Guardado."))
                   s.Close()
               End Sub)
    End Sub

    ' Files loaded into selection list 1 to 4 are copied to CPlayer's list 1 and counted, also
    ' when more are loaded while that list's button is already checked.
    <Fact>
    Public Sub FilesLoadedIntoACheckedSelectionListReachThePlayerList()
        Ui.Run(Sub()
                   Dim s = Forms.SelectionsLinks
                   Dim player = Forms.CPlayer
                   s.Show()
                   For Each l In {(s.LoadSelecFiles, s.SenderListBox, s.PelneliaSelections),
                                  (s.LoadSelecFiles2, s.SenderGroupBoxA, s.PelneliaSelections2),
                                  (s.LoadSelecFiles3, s.SenderGroupBoxb, s.PelneliaSelections3),
                                  (s.LoadSelecFiles4, s.SenderGroupBoxc, s.PelneliaSelections4)}
                       Dim a = Ui.MakeFile("selections-load/" & l.Item1.Name & "a.mp3")
                       Dim b = Ui.MakeFile("selections-load/" & l.Item1.Name & "b.mp3")
                       l.Item2.Items.Clear()
                       Ui.Files.Enqueue(a)
                       Ui.Raise(l.Item1, "Click")
                       Assert.True(l.Item3.Checked)
                       Assert.Equal(New Object() {a}, player.ChordsDJList1.Items.Cast(Of Object).ToArray())
                       Ui.Files.Enqueue(b)
                       Ui.Raise(l.Item1, "Click")
                       Assert.Equal(New Object() {a, b}, player.ChordsDJList1.Items.Cast(Of Object).ToArray())
                       Assert.Equal("2", player.TCount.Text)
                   Next
                   s.Close()
               End Sub)
    End Sub
End Class

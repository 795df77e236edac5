Imports System.Net

' The content-server stand-in (stubs/content-server/content_server.py), started for these tests
' as the README's start command starts it for the program: an http proxy on 127.0.0.1 that ends
' the TLS of the placeholder hosts with a certificate of its own local CA, which cert-sync puts in
' the Mono trust store of the run's user. The files it serves are written by the tests.
Public Class ContentServerFixture
    Implements IDisposable

    Private ReadOnly Server As Process
    Private ReadOnly OldProxy As IWebProxy = WebRequest.DefaultWebProxy
    Public ReadOnly Root As String = Path.Combine(Ui.Scratch, "content")

    Public Sub New()
        Dim dir = Path.GetDirectoryName(GetType(ContentServerFixture).Assembly.Location)
        Do Until File.Exists(Path.Combine(dir, "stubs/content-server/content_server.py"))
            dir = Path.GetDirectoryName(dir)
        Loop
        Dim ca = Path.Combine(Ui.Scratch, "content-ca")
        Directory.CreateDirectory(Root)
        Server = Process.Start(New ProcessStartInfo("python3", String.Format("""{0}"" ""{1}"" ""{2}"" 0 --stdin",
            Path.Combine(dir, "stubs/content-server/content_server.py"), Root, ca)) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Server.BeginErrorReadLine()
        Dim port = Integer.Parse(Server.StandardOutput.ReadLine().Split(" "c)(1))
        Process.Start(New ProcessStartInfo("cert-sync", "--user """ & ca & "/ca.crt""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}).WaitForExit()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
    End Sub

    ' Serves content at https://<hostAndPath>, e.g. "files.example/NewsPelnelia/CatNews.txt".
    Public Sub Serve(ByVal hostAndPath As String, ByVal content As Byte())
        Dim p = Path.Combine(Root, hostAndPath)
        Directory.CreateDirectory(Path.GetDirectoryName(p))
        File.WriteAllBytes(p, content)
    End Sub

    Public Sub Serve(ByVal hostAndPath As String, ByVal text As String)
        Serve(hostAndPath, System.Text.Encoding.UTF8.GetBytes(text))
    End Sub

    Public Sub Remove(ByVal hostAndPath As String)
        File.Delete(Path.Combine(Root, hostAndPath))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WebRequest.DefaultWebProxy = OldProxy
        If Not Server.HasExited Then Server.Kill()
    End Sub
End Class

' What the speech stand-in hands to espeak-ng: a logging espeak-ng first on the PATH.
Public Module Voice
    Private Log As String

    Public Sub Listen()
        If Log Is Nothing Then
            Dim bin = Path.Combine(Ui.Scratch, "voice-bin")
            Log = Path.Combine(bin, "spoken.log")
            Directory.CreateDirectory(bin)
            File.WriteAllText(Path.Combine(bin, "espeak-ng"), "#!/bin/sh" & vbLf & "echo ""$*"" >> """ & Log & """" & vbLf)
            Process.Start("chmod", "+x """ & Path.Combine(bin, "espeak-ng") & """").WaitForExit()
            Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        File.WriteAllText(Log, "")
    End Sub

    ' The lines spoken so far, after waiting up to 5 s for the expected one.
    Public Function Spoken(Optional ByVal expected As String = Nothing) As String
        For i = 1 To 50
            If expected IsNot Nothing AndAlso File.ReadAllText(Log).Contains(expected) Then Exit For
            If expected Is Nothing AndAlso i > 5 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return File.ReadAllText(Log)
    End Function
End Module

' Browse link categories, PDF, news covers, file explorer and video screen, reading
' aloud, voice-echoed search, the link wall (CreatePic5, CreatePic9, CreatePic12, CreatePic16).
Public Class BrowseTests
    Implements IClassFixture(Of ContentServerFixture)

    Private ReadOnly Content As ContentServerFixture

    Public Sub New(ByVal content As ContentServerFixture)
        Me.Content = content
    End Sub

    <Fact>
    Public Sub CategoryTitlesAndLinksComeFromTheServerAndASiteIsOpened()
        Content.Serve("files.example/NewsPelnelia/PelneliaNewsWeekLink.txt", "www.weekpick.example")
        Content.Serve("files.example/PelneliaBrowse/CATEGORIES/CATL1/CATL1.txt", "Music sites")
        Content.Serve("links.example/browse/CATEGORIES/CATL1/CATLINKS1.txt",
                      "www.tunes-one.example" & vbLf & "www.tunes-two.example" & vbLf & "www.tunes-three.example")
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   f.Show()
                   Ui.Raise(f, "Load")
                   Assert.Equal("www.weekpick.example", Global.PELNELIA.My.MyProject.Forms.CreatePic14.LinkWeek.Text)
                   Ui.Raise(f.SiteRefreshCat, "Click")
                   Assert.Equal("Music sites", f.RadioButton3.Text)

                   Ui.Raise(f.RadioButton3, "Click")
                   Ui.Answer = DialogResult.Yes
                   Ui.Raise(f.LoadCategory, "Click")
                   Ui.Answer = DialogResult.OK
                   Assert.Equal({"www.tunes-one.example", "www.tunes-two.example", "www.tunes-three.example"},
                                Global.PELNELIA.My.MyProject.Forms.PlayerControl.SenderListBox.Items.Cast(Of String)())

                   Voice.Listen()
                   Global.PELNELIA.My.MyProject.Forms.CreatePic9.ActivateVoiceMan.Checked = True
                   f.CurrentWebPageDisp.Text = "www.tunes-two.example"
                   Ui.Raise(f.CurrentWebPageDisp, "KeyPress", New KeyPressEventArgs(ChrW(13)))
                   Assert.Contains("www.tunes-two.example", Voice.Spoken("www.tunes-two.example"))
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingFilesGiveTheStartPageAndEmptyTitles()
        Content.Remove("files.example/NewsPelnelia/PelneliaNewsWeekLink.txt")
        Content.Serve("files.example/PelneliaBrowse/CATEGORIES/CAT1/CAT1.txt", "")
        Content.Remove("files.example/PelneliaBrowse/CATEGORIES/CATB1/CATB1.txt")
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   f.Show()
                   f.RadioButton21.Text = "old"
                   f.RadioButton31.Text = "old"
                   Ui.Raise(f, "Load")
                   Assert.Equal("startpage.example", Global.PELNELIA.My.MyProject.Forms.CreatePic14.LinkWeek.Text)
                   Assert.Equal("", f.RadioButton21.Text)
                   Assert.Equal("", f.RadioButton31.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSecondCategoryPageLoadsItsOwnLinks()
        Content.Serve("files.example/browse/CATEGORIES/CATB1/CATB1LINKS.txt", "www.b-one.example")
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   f.Show()
                   Ui.Raise(f.NextCat, "Click")
                   Assert.True(f.CategorySelection2.Visible)
                   Ui.Raise(f.RadioButton31, "Click")
                   Ui.Answer = DialogResult.Yes
                   Ui.Raise(f.LoadCategory2, "Click")
                   Ui.Answer = DialogResult.OK
                   Assert.Equal({"www.b-one.example"}, Global.PELNELIA.My.MyProject.Forms.PlayerControl.SenderListBox.Items.Cast(Of String)())
                   Ui.Raise(f.PreviousCat, "Click")
                   Assert.True(f.CategorySelection.Visible)
                   Assert.False(f.CategorySelection2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ALinkListThatArrivesInPiecesIsLoadedWhole()
        Dim links = Enumerable.Range(1, 150).Select(Function(i) "www.site" & i.ToString("000") & ".example").ToArray()
        Content.Serve("files.example/browser/CATEGORIES/CATB18/CATB18LINKS.txt", String.Join(vbLf, links))
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   f.Show()
                   Ui.Raise(f.NextCat, "Click")
                   Ui.Raise(f.RadioButton48, "Click")
                   Ui.Answer = DialogResult.Yes
                   Ui.Raise(f.LoadCategory2, "Click")
                   Ui.Answer = DialogResult.OK
                   Assert.Equal(links, Global.PELNELIA.My.MyProject.Forms.PlayerControl.SenderListBox.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub APdfFileIsShownInTheReader()
        Dim pdf = Ui.MakeFile("docs/letter.PDF", "%PDF-1.4")
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   f.Show()
                   Ui.Raise(Global.PELNELIA.My.MyProject.Forms.CreatePic12.ToOpenPDF, "Click")
                   Assert.True(f.PDFdocumentViewer.Visible)
                   Ui.Files.Enqueue(pdf)
                   Ui.Raise(f.PdfFileOpen, "Click")
                   Assert.Equal(pdf, f.AxAcroPDF1.src)
                   Assert.Equal(pdf, f.pdfCurrentfile.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheNewsCoversAndMessageAreDownloaded()
        Dim png = Function(w As Integer)
                      Using b As New System.Drawing.Bitmap(w, 20), m As New MemoryStream()
                          b.Save(m, System.Drawing.Imaging.ImageFormat.Png)
                          Return m.ToArray()
                      End Using
                  End Function
        Content.Serve("media.example/front/cover1.jpg", png(41))
        Content.Serve("media.example/front/cover2.jpg", png(42))
        Content.Serve("media.example/front/message.txt", "Today's headline")
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic12
                   f.Show()
                   Ui.Raise(f, "Load")
                   Assert.Equal(41, f.FrontLeftPic.Image.Width)
                   Assert.Equal(42, f.FrontRightPic.Image.Width)
                   Assert.Equal("Today's headline", f.RollingText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheBrowseMenuOpensTheFileExplorerAndTheVideoScreen()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   Dim menu = Global.PELNELIA.My.MyProject.Forms.CreatePic12
                   f.Show()
                   Ui.Raise(menu.WinFileExlporer, "Click")
                   Assert.True(f.PelneliaFileExplorer.Visible)
                   Ui.Raise(menu.ToOpenVideoScreen, "Click")
                   Assert.True(f.cmplayer1.Visible)
                   Assert.False(f.PelneliaFileExplorer.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PicturesChosenAfterACancelAreAllAddedAndTheCategoriesReplaceThem()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   Dim menu = Global.PELNELIA.My.MyProject.Forms.CreatePic12
                   Dim list = Global.PELNELIA.My.MyProject.Forms.CPlayer.BackGPictureListbox
                   f.Show()
                   Ui.Raise(menu.Pics, "Click")                     ' its file dialog closed: Cancel
                   Assert.True(f.MyPicturesDisplay.Visible)
                   Dim a = CPlayerStart.MakePng("menu-pics/a.png"), b = CPlayerStart.MakePng("menu-pics/b.png")
                   Dim count = list.Items.Count
                   ' Two names are typed only into a dialog that takes several (one that takes a
                   ' single file would hold them up as one missing file).
                   Dim picker As New Timer With {.Interval = 100, .Enabled = True}
                   AddHandler picker.Tick, Sub()
                                               If Not Application.OpenForms.Cast(Of Form)().Any(Function(x) x.Modal) Then Return
                                               picker.Stop()
                                               If menu.OpenFileDialog2.Multiselect Then Ui.Files.Enqueue("""" & a & """ """ & b & """")
                                           End Sub
                   Ui.Raise(menu.Pics, "Click")
                   picker.Dispose()
                   Assert.Equal(count + 2, list.Items.Count)
                   Ui.Raise(menu.CategorySelector, "Click")
                   Assert.True(f.CategorySelection.Visible)
                   Assert.False(f.MyPicturesDisplay.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ATypedTextIsReadAloudAndCleared()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   f.Show()
                   Ui.Raise(Global.PELNELIA.My.MyProject.Forms.CreatePic12.ActvtSpeech, "Click")
                   Assert.True(f.SpeechModule.Visible)
                   Voice.Listen()
                   f.NewsReadertxt.Text = "Hello From The Reader"
                   Ui.Answer = DialogResult.Yes
                   Ui.Raise(f.ReadTextInReader, "Click")
                   Ui.Answer = DialogResult.OK
                   Assert.Contains("hello from the reader", Voice.Spoken("hello from the reader"))
                   Ui.Raise(f.TextReaderClear, "Click")
                   Assert.Equal("", f.NewsReadertxt.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyReaderOrANoSpeaksNothing()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic5
                   Voice.Listen()
                   f.NewsReadertxt.Text = "not wanted"
                   Ui.Answer = DialogResult.No
                   Ui.Raise(f.ReadTextInReader, "Click")
                   f.NewsReadertxt.Text = ""
                   Ui.Answer = DialogResult.Yes
                   Ui.Shown.Clear()
                   Ui.Raise(f.ReadTextInReader, "Click")
                   Ui.Answer = DialogResult.OK
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Enter Text to Read"))
                   Assert.Equal("", Voice.Spoken())
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSearchedPageIsSpokenOnlyWithTheVoiceOn()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic16
                   Dim voiceMan = Global.PELNELIA.My.MyProject.Forms.CreatePic9.ActivateVoiceMan
                   Voice.Listen()
                   voiceMan.Checked = False
                   f.LinkToLookFor.Text = "quiet.example"
                   Ui.Raise(f.LinkToLookFor, "KeyPress", New KeyPressEventArgs(ChrW(13)))
                   voiceMan.Checked = True
                   f.LinkToLookFor.Text = "www.looked-for.example"
                   Ui.Raise(f.LinkToLookFor, "KeyPress", New KeyPressEventArgs("x"c))
                   Ui.Raise(f.LinkToLookFor, "KeyPress", New KeyPressEventArgs(ChrW(13)))
                   Assert.Equal("www.looked-for.example", Voice.Spoken("www.looked-for.example").Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLinkWallOperationsStartAndStop()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.CreatePic9
                   f.Show()
                   Ui.Raise(f.StartOperations, "Click")
                   Assert.True(Global.PELNELIA.My.MyProject.Forms.CreatePic16.WebPreview.Checked)
                   Assert.True(f.StopOperations.Visible)
                   Assert.False(f.StartOperations.Visible)
                   Ui.Raise(f.StopOperations, "Click")
                   Assert.False(Global.PELNELIA.My.MyProject.Forms.CreatePic16.WebPreview.Checked)
                   Assert.True(f.StartOperations.Visible)
               End Sub)
    End Sub
End Class

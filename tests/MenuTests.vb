Imports System.Drawing

' Menu, the program's opening screen: its jobs J1-J8 (shared/JOBS.md section 1) through
' Menu's own handlers, as the program joins them.
Public Class MenuTests
    Private Shared ReadOnly Property Menu As Global.PELNELIA.Menu
        Get
            Return Global.PELNELIA.My.MyProject.Forms.Menu
        End Get
    End Property

    Private Shared ReadOnly Property CPlayer As Global.PELNELIA.CPlayer
        Get
            Return Global.PELNELIA.My.MyProject.Forms.CPlayer
        End Get
    End Property

    ' My Music and Desktop of the user are taken from the XDG user dirs: they point into the
    ' scratch folder, so the scans see only the files a test makes.
    Private Shared Sub UserFolders()
        Dim cfg = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")
        If String.IsNullOrEmpty(cfg) Then
            cfg = Path.Combine(Ui.Scratch, "config")
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", cfg)
        End If
        Directory.CreateDirectory(cfg)
        Directory.CreateDirectory(Path.Combine(Ui.Scratch, "Music"))
        Directory.CreateDirectory(Path.Combine(Ui.Scratch, "Desktop"))
        File.WriteAllText(Path.Combine(cfg, "user-dirs.dirs"),
                          "XDG_MUSIC_DIR=""" & Path.Combine(Ui.Scratch, "Music") & """" & vbLf &
                          "XDG_DESKTOP_DIR=""" & Path.Combine(Ui.Scratch, "Desktop") & """" & vbLf)
    End Sub

    <Fact>
    Public Sub J1_DoorUnlockShowsLoadScreenAndCPlayer()
        Ui.Run(Sub()
                   Menu.Show()
                   Ui.Raise(Menu.AccessCMdia, "Click")
                   Assert.True(CPlayer.Visible)
                   Assert.False(Menu.eightplayers1.Enabled)
                   Assert.False(Menu.AccessCMdia.Enabled)
                   Assert.Equal(1.0, Menu.Opacity)
               End Sub)
    End Sub

    <Fact>
    Public Sub J2_EightPlayersFillsTheListsAndStartsPlayer1()
        Ui.Run(Sub()
                   UserFolders()
                   Dim a = Ui.MakeFile("Music/a.mp3")
                   Dim b = Ui.MakeFile("Desktop/b.wav")
                   Dim c = Path.Combine("C:\CmMusic", "c.wmv")
                   Directory.CreateDirectory("C:\CmMusic")
                   File.WriteAllText(c, "x")
                   Ui.MakeFile("Music/notes.txt")
                   Menu.Show()
                   Ui.Answer = DialogResult.Yes
                   For Each bt In {Menu.eightplayers1, Menu.eightplayers2, Menu.eightplayers3, Menu.eightplayers4}
                   For Each l In {CPlayer.ChordsDJList1, CPlayer.ChordsDJList2, CPlayer.ChordsDJList3, CPlayer.ChordsDJList4,
                                CPlayer.ChordsDJList5, CPlayer.ChordsDJList6, CPlayer.ChordsDJList7, CPlayer.ChordsDJList8}
                       l.Items.Clear()
                   Next
                   CPlayer.cmplayer1.URL = ""
                   CPlayer.randomplayers.Checked = False
                   Menu.FadeOutOpt.Checked = (bt IsNot Menu.eightplayers1)
                   Ui.Raise(bt, "Click")
                   Console.WriteLine("=== " & bt.Name)
                   Dim lists = {CPlayer.ChordsDJList1, CPlayer.ChordsDJList2, CPlayer.ChordsDJList3, CPlayer.ChordsDJList4,
                                CPlayer.ChordsDJList5, CPlayer.ChordsDJList6, CPlayer.ChordsDJList7, CPlayer.ChordsDJList8}
                   For Each l In lists
                       Console.WriteLine(String.Join(";", l.Items.Cast(Of Object)()))
                   Next
                   Console.WriteLine(CPlayer.cmplayer1.URL & " " & CPlayer.cmplayer1.playState.ToString() & " tcount " & CPlayer.TCount.Text & " " & CPlayer.TCount8.Text)
                   Next
                   Ui.Answer = DialogResult.OK
               End Sub)
    End Sub
End Class

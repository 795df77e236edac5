Imports System.Drawing

' collage (opened from CPlayer's AccessExtCollageI) and the saved scenes CollagesSaved and
' CollagesSavedTexts (opened from CPlayer's CollageScenesOn / TextsScenesOn).
Public Class CollageTests
    Private Shared ReadOnly Property Forms As Global.PELNELIA.My.MyProject.MyForms
        Get
            Return Global.PELNELIA.My.MyProject.Forms
        End Get
    End Property

    ' CPlayer is opened as the program opens it, from Menu (once per process).
    Private Shared Sub StartCPlayer()
        If Not Global.PELNELIA.My.MyProject.Forms.CPlayer.Visible Then
            Global.PELNELIA.My.MyProject.Forms.Menu.Show()
            Ui.Raise(Global.PELNELIA.My.MyProject.Forms.Menu.AccessCMdia, "Click")
        End If
    End Sub

    Private Shared Function Picture(ByVal name As String) As String
        Dim p = Ui.MakeFile("pics/" & name)
        Using b As New Bitmap(4, 4)
            b.Save(p, Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    Private Shared Function Drop(ParamArray files() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
    End Function

    Private Shared Function OpenCollage() As Global.PELNELIA.collage
        StartCPlayer()
        Ui.Raise(Forms.CPlayer.AccessExtCollageI, "Click")
        Dim c = Forms.collage
        For Each l In {c.PictureListBox1, c.PictureListBox9}
            l.Items.Clear()
        Next
        c.RandomPicMvmnts1.Checked = False
        c.PicListRepeat1.Checked = False
        c.RandomPicMvmnts2.Checked = False
        c.PicListRepeat2.Checked = False
        Return c
    End Function

    <Fact>
    Public Sub PictureListTimesItsPicturesIntoTheFrameAndIsSavedAsText()
        Ui.Run(Sub()
                   Dim c = OpenCollage()
                   Assert.True(c.Visible)
                   Dim a = Picture("a.png")
                   Dim b = Picture("b.png")
                   Ui.Raise(c.PictureListBox1, "DragDrop", Drop(a, b))
                   Assert.Equal("2", c.PiclistboxLbQty1.Text)
                   Assert.NotNull(c.PictureBox1.Image)
                   Assert.False(c.PicChngeSel1.Enabled)
                   c.ActivarSelectores1.Checked = True
                   c.PicChngeSel1.Checked = True
                   Assert.True(c.Timer188.Enabled)
                   Ui.Raise(c.Timer188, "Tick")
                   Assert.Equal(1, c.PictureListBox1.SelectedIndex)
                   Assert.Equal(5000, c.Timer188.Interval)
                   ' Saved one path a line, and loaded back into an empty list.
                   Dim saved = Path.Combine(Ui.Scratch, "pics", "list1.txt")
                   c.SaveFileDialog10.FileName = saved
                   Ui.Raise(c.SaveFileDialog10, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Equal({a, b}, File.ReadAllLines(saved))
                   c.PictureListBox1.Items.Clear()
                   c.OpenFileDialog30.FileName = saved
                   Ui.Raise(c.OpenFileDialog30, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Equal({a, b}, c.PictureListBox1.Items.Cast(Of String)().ToArray())
                   c.ActivarSelectores1.Checked = False
                   Assert.False(c.PicChngeSel1.Checked)
                   Assert.False(c.Timer188.Enabled)
               End Sub)
    End Sub

    ' At the end of a list, repeat starts again from the first picture; without it the list
    ' stops. Lists 9-16 show in the same eight frames as lists 1-8.
    <Fact>
    Public Sub ListEndWrapsWithRepeatAndStopsWithout()
        Ui.Run(Sub()
                   Dim c = OpenCollage()
                   Ui.Raise(c.PictureListBox9, "DragDrop", Drop(Picture("c.png"), Picture("d.png")))
                   c.ActivarSelectores.Checked = True
                   c.PicChngeSel9.Checked = True
                   c.PictureListBox9.SelectedIndex = 1
                   c.PicListRepeat2.Checked = True
                   Ui.Raise(c.Timer197, "Tick")
                   Assert.Equal(0, c.PictureListBox9.SelectedIndex)
                   Assert.True(c.Timer197.Enabled)
                   c.PictureListBox9.SelectedIndex = 1
                   c.PicListRepeat2.Checked = False
                   Ui.Raise(c.Timer197, "Tick")
                   Assert.Equal(1, c.PictureListBox9.SelectedIndex)
                   Assert.False(c.Timer197.Enabled)
                   c.RandomPicMvmnts2.Checked = True
                   Ui.Raise(c.Timer197, "Tick")
                   Assert.InRange(c.PictureListBox9.SelectedIndex, 0, 1)
                   Assert.False(c.PicListRepeat2.Checked)
                   c.ActivarSelectores.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub CollageLayoutSlotIsSavedAndRestored()
        Ui.Run(Sub()
                   StartCPlayer()
                   Ui.Raise(Forms.CPlayer.CollageScenesOn, "Click")
                   Dim s = Forms.CollagesSaved
                   Assert.True(s.Visible)
                   Dim frames As Form() = {Forms.CreatePic1, Forms.CreatePic2, Forms.CreatePic3, Forms.CreatePic4,
                                           Forms.CreatePic5, Forms.CreatePic6, Forms.CreatePic7, Forms.CreatePic8}
                   For i = 0 To 7
                       frames(i).Location = New Point(20 + 30 * i, 40 + 10 * i)
                       frames(i).Size = New Size(300 + i, 200 + i)
                   Next
                   s.CreationRbtn3.Checked = True
                   Ui.Raise(s.SaveCreationRbtn3, "Click")
                   For Each f In frames
                       f.Location = New Point(500, 500)
                   Next
                   ' A click while the slot is not chosen leaves the frames where they are.
                   s.CreationRbtn3.Checked = False
                   Ui.Raise(s.LoadCreationRbtn3, "Click")
                   Assert.Equal(New Point(500, 500), frames(0).Location)
                   ' The slot is kept in the user settings across runs.
                   Global.PELNELIA.My.MySettings.Default.Reload()
                   s.CreationRbtn3.Checked = True
                   Ui.Raise(s.LoadCreationRbtn3, "Click")
                   For i = 0 To 7
                       Assert.Equal(New Point(20 + 30 * i, 40 + 10 * i), frames(i).Location)
                       Assert.Equal(New Size(300 + i, 200 + i), frames(i).Size)
                   Next
               End Sub)
    End Sub

    ' A reset slot holds no layout: loading it leaves the frames where they are, at their size.
    <Fact>
    Public Sub ResetCollageSlotLoadsNoLayout()
        Ui.Run(Sub()
                   StartCPlayer()
                   Ui.Raise(Forms.CPlayer.CollageScenesOn, "Click")
                   Dim s = Forms.CollagesSaved
                   Dim slots = {s.CreationRbtn1, s.CreationRbtn2, s.CreationRbtn3, s.CreationRbtn4,
                                s.CreationRbtn5, s.CreationRbtn6, s.CreationRbtn7, s.CreationRbtn8}
                   Dim resets = {s.ResetCreationRbtn1, s.ResetCreationRbtn2, s.ResetCreationRbtn3, s.ResetCreationRbtn4,
                                 s.ResetCreationRbtn5, s.ResetCreationRbtn6, s.ResetCreationRbtn7, s.ResetCreationRbtn8}
                   Dim loads = {s.LoadCreationRbtn1, s.LoadCreationRbtn2, s.LoadCreationRbtn3, s.LoadCreationRbtn4,
                                s.LoadCreationRbtn5, s.LoadCreationRbtn6, s.LoadCreationRbtn7, s.LoadCreationRbtn8}
                   Dim frames As Form() = {Forms.CreatePic1, Forms.CreatePic2, Forms.CreatePic3, Forms.CreatePic4,
                                           Forms.CreatePic5, Forms.CreatePic6, Forms.CreatePic7, Forms.CreatePic8}
                   For i = 0 To 7
                       frames(i).Location = New Point(50 + 10 * i, 70)
                       frames(i).Size = New Size(250, 150 + i)
                   Next
                   For n = 0 To 7
                       slots(n).Checked = True
                       Ui.Raise(resets(n), "Click")
                       Global.PELNELIA.My.MySettings.Default.Reload()
                       Ui.Raise(loads(n), "Click")
                       For i = 0 To 7
                           Assert.Equal(New Point(50 + 10 * i, 70), frames(i).Location)
                           Assert.Equal(New Size(250, 150 + i), frames(i).Size)
                       Next
                   Next
               End Sub)
    End Sub

    ' Slots 9 and 10 reset hold no layout either, and slot 1 never saved holds 0 by 0 sizes:
    ' loading it leaves the frames at their size.
    <Fact>
    Public Sub LastCollageSlotsResetAndFirstSlotUnsavedLoadNoLayout()
        Ui.Run(Sub()
                   StartCPlayer()
                   Ui.Raise(Forms.CPlayer.CollageScenesOn, "Click")
                   Dim s = Forms.CollagesSaved
                   Dim frames As Form() = {Forms.CreatePic1, Forms.CreatePic2, Forms.CreatePic3, Forms.CreatePic4,
                                           Forms.CreatePic5, Forms.CreatePic6, Forms.CreatePic7, Forms.CreatePic8}
                   For i = 0 To 7
                       frames(i).Location = New Point(60 + 10 * i, 80)
                       frames(i).Size = New Size(240, 140 + i)
                   Next
                   Dim slots = {s.CreationRbtn9, s.CreationRbtn10}
                   Dim resets = {s.ResetCreationRbtn9, s.ResetCreationRbtn10}
                   Dim loads = {s.LoadCreationRbtn9, s.LoadCreationRbtn10}
                   For n = 0 To 1
                       slots(n).Checked = True
                       Ui.Raise(resets(n), "Click")
                       Global.PELNELIA.My.MySettings.Default.Reload()
                       Ui.Raise(loads(n), "Click")
                       For i = 0 To 7
                           Assert.Equal(New Point(60 + 10 * i, 80), frames(i).Location)
                           Assert.Equal(New Size(240, 140 + i), frames(i).Size)
                       Next
                   Next
                   For i = 1 To 16
                       Global.PELNELIA.My.MySettings.Default("CollageCP" & i) = New Point()
                       Global.PELNELIA.My.MySettings.Default("CollageCSP" & i) = New Size()
                   Next
                   s.CreationRbtn1.Checked = True
                   Ui.Raise(s.LoadCreationRbtn1, "Click")
                   For i = 0 To 7
                       Assert.Equal(New Size(240, 140 + i), frames(i).Size)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub OverlayTextsSlotIsSavedAndRestored()
        Ui.Run(Sub()
                   StartCPlayer()
                   Ui.Raise(Forms.CPlayer.TextsScenesOn, "Click")
                   Dim s = Forms.CollagesSavedTexts
                   Assert.True(s.Visible)
                   ' The moving texts and the web links in the texts (on at CPlayer's start) are
                   ' switched off, so that only the slot moves and writes the texts.
                   Forms.PlayerControl.AddMovToTxtPopOuts.Checked = False
                   Forms.PlayerControl.Timer365.Stop()
                   Dim texts As Form() = {Forms.CreateText1, Forms.CreateText2, Forms.CreateText3, Forms.CreateText4,
                                          Forms.CreateText5, Forms.CreateText6, Forms.CreateText7, Forms.CreateText8}
                   Dim boxes = {Forms.CreateText1.Text1, Forms.CreateText2.Text1, Forms.CreateText3.Text1, Forms.CreateText4.Text1,
                                Forms.CreateText5.Text1, Forms.CreateText6.Text1, Forms.CreateText7.Text1, Forms.CreateText8.Text1}
                   For i = 0 To 7
                       boxes(i).Text = "text " & i
                       texts(i).Location = New Point(15 + 20 * i, 60 + 5 * i)
                   Next
                   s.CreationRbtn5.Checked = True
                   Ui.Raise(s.SaveCreationRbtn5, "Click")
                   For i = 0 To 7
                       boxes(i).Text = "other"
                       texts(i).Location = New Point(400, 400)
                   Next
                   Global.PELNELIA.My.MySettings.Default.Reload()
                   Ui.Raise(s.LoadCreationRbtn5, "Click")
                   For i = 0 To 7
                       Assert.Equal("text " & i, boxes(i).Text)
                       Assert.Equal(New Point(15 + 20 * i, 60 + 5 * i), texts(i).Location)
                   Next
                   ' After a reset the slot keeps the texts on screen and the column position.
                   Ui.Raise(s.ResetCreationRbtn5, "Click")
                   boxes(0).Text = "kept"
                   Ui.Raise(s.LoadCreationRbtn5, "Click")
                   Assert.Equal("kept", boxes(0).Text)
                   Assert.Equal(New Point(25, 300), texts(0).Location)
               End Sub)
    End Sub
End Class

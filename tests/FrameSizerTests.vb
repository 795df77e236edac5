Imports System.Drawing
Imports PELNELIA

' PictureFrameSizer (opened from CPlayer's PicFrameLoad) and RandomCreate: jobs 52-56.
Public Class FrameSizerTests
    Private Shared ReadOnly Press As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)

    ' Opens the frame control window as CPlayer does (a new one when fresh) with no resize running.
    Private Shared Function Sizer(Optional ByVal fresh As Boolean = False) As PictureFrameSizer
        Dim f = Global.PELNELIA.My.MyProject.Forms
        If fresh Then f.PictureFrameSizer.Close()
        Ui.Raise(f.CPlayer.PicFrameLoad, "Click")
        Dim s = f.PictureFrameSizer
        s.Timer1.Stop() : s.Timer2.Stop() : s.Timer3.Stop() : s.Timer4.Stop()
        Return s
    End Function

    <Fact>
    Public Sub J52_RightHandleWidensTheNumberedPopOutFrameWhileHeld()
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
    Public Sub J52_NumbersOutsideTheTargetsRangeOnlyShowTheRange()
        Ui.Run(Sub()
                   Dim s = Sizer()
                   s.PopOutPicRbtn.Checked = True
                   s.PicOption.Text = "17"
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
               End Sub)
    End Sub

    <Fact>
    Public Sub J52_TheTargetButtonDecidesWhichFrameMoves()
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
    Public Sub J52_OneClickPicksATargetOfEitherGroup()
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
    Public Sub J52_ReleasingTheTopOrBottomHandleStopsTheFlashResize()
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
End Class

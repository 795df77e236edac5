''' <summary>
''' Acts as a small control window for the CPlayer form's collage mode. The Start and Stop buttons
''' swap visibility with each other, check or uncheck CPlayer's movement boxes, show CPlayer's
''' toolbar icons and start or stop Timer367; Stop also restores CPlayer's size and a fixed one-row
''' icon layout. The window fades in on Load and fades out while closing by stepping Opacity and
''' sleeping on the UI thread. Three MouseMove handlers share one grab point, so dragging on the
''' form, MesgFont or MesgColor moves the whole window. Key presses are handed to CPlayer, and
''' SaveResources writes a byte array to disk.
''' </summary>
Public Class ControlReset
    ''' <summary>
    ''' file must be a Byte array. Any other type throws at DirectCast, the Catch swallows it, and
    ''' nothing is written.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' Save file from resources.
            Dim fileBytes As Byte() = DirectCast(file, Byte())
            ' Passing False overwrites any existing file at filepath instead of appending; a bad
            ' path or I/O failure is swallowed by the same empty Catch as a wrong type.
            My.Computer.FileSystem.WriteAllBytes(filepath, fileBytes, False)

        Catch : End Try
    End Sub

    Private Sub ScanClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanClose.Click
        Try
            ' Closing raises FormClosing, which runs the fade-out below before the window goes
            ' away.
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ControlReset_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyClass.FormClosing
        Try
            'Adios
            Dim b As Integer = 90 '100%-Opacity  and must be between 10 and 100
            ' With b starting at 90 and dropping by 10, Opacity goes 0.9, 0.8 … 0.1 in nine
            ' passes; b then reaches 0 and the loop ends, so the fade takes about 450 ms and the
            ' close is not cancelled.
            Do
                Me.Opacity = b / 100
                ' Sleep keeps the UI thread from handling paint messages, so Refresh repaints the
                ' form between steps.
                Refresh()
                System.Threading.Thread.Sleep(50)
                b += -10
            Loop Until b < 10

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ControlReset_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyClass.KeyDown
        ' Key presses on this form are passed to CPlayer's routine without any key data, and any
        ' exception it throws is swallowed here.
        Try
            'multi key
            CPlayer.keydwnRoutine()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ControlReset_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'pin drop
            Me.AllowTransparency = True '#make the form transparent
            ' Any pixel painted exactly Color.Black becomes see-through and click-through, so
            ' black areas of the form's image vanish.
            Me.TransparencyKey = Color.Black '#make specific color on the form transparent the same color as the one on the image
            Dim i As Double
            i = 0
            ' i starts at 0 and grows by 0.1, so Opacity steps up from fully transparent over
            ' about a dozen 100 ms sleeps, more than a second of blocked UI, until i passes 1.1.
            Do
                Me.Opacity = i 'Increase form opaquity
                Refresh()
                System.Threading.Thread.Sleep(100)
                i += 0.1
            Loop Until i > 1.1
            ' The modal message box appears only after the fade-in finishes, so Load does not
            ' return until it is dismissed.
            MsgBox("You may stop the Collage by Clicking on Stop Collage." & vbCr & vbCr & "Puedes detender el Collage Cliqueando donde dice Start Collage.")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Declared Friend, so other code in the assembly can start the collage the same way the button
    ''' does. MainContInMovmnt and movingP1 are checked before CPlayer's icons are shown and
    ''' Timer367 starts.
    ''' </summary>
    Friend Sub ScanBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartCollageBtn.Click
        Try
            StopCollagebtn.Visible = True
            StartCollageBtn.Visible = False
            CPlayer.MainContInMovmnt.CheckState = CheckState.Checked
            CPlayer.movingP1.CheckState = CheckState.Checked

            CPlayer.PicContrlsIcon.Visible = True
            CPlayer.ViewAllFrontPictures.Visible = True
            CPlayer.PicWebPanel.Visible = True
            CPlayer.Functions.Visible = True
            CPlayer.tracksInf.Visible = True

            CPlayer.OpenMixingIcon.Visible = True
            CPlayer.SongFunctionAccessMnu.Visible = True

            CPlayer.AccessLocationSrc.Visible = True
            CPlayer.LoadAllWebPages.Visible = True
            CPlayer.ViewPlayNamesPnl.Visible = True
            CPlayer.PlayNamePanelAccess.Visible = True

            CPlayer.MovingIcons.Visible = True
            CPlayer.StopIconMoving.Visible = True
            CPlayer.CloseCollageM.Visible = True
            CPlayer.IconProfSelect.Visible = True
            CPlayer.IconSimpSelect.Visible = True
            CPlayer.cmChangeSz.Visible = True
            CPlayer.cmChangeSz2.Visible = True

            CPlayer.Timer367.Start()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub StopCollagebtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopCollagebtn.Click
        Try
            StopCollagebtn.Visible = False
            StartCollageBtn.Visible = True
            ' Stops Timer372 first and unchecks only MainContInMovmnt; movingP1 keeps whatever
            ' state Start gave it.
            CPlayer.Timer372.Stop()
            CPlayer.MainContInMovmnt.CheckState = CheckState.Unchecked
            ' CPlayer returns to a fixed 874×656 size at (10,10); the icon row below is laid out
            ' along y=4, from x=4 to x=843, against that size.
            CPlayer.Size = New System.Drawing.Size(874, 656)
            CPlayer.Location = New System.Drawing.Point(10, 10)
            CPlayer.PicContrlsIcon.Visible = True
            CPlayer.ViewAllFrontPictures.Visible = True
            CPlayer.PicWebPanel.Visible = True
            CPlayer.Functions.Visible = True
            CPlayer.tracksInf.Visible = True

            CPlayer.OpenMixingIcon.Visible = True
            CPlayer.SongFunctionAccessMnu.Visible = True

            CPlayer.AccessLocationSrc.Visible = True
            CPlayer.LoadAllWebPages.Visible = True
            CPlayer.ViewPlayNamesPnl.Visible = True
            CPlayer.PlayNamePanelAccess.Visible = True

            CPlayer.MovingIcons.Visible = True
            CPlayer.StopIconMoving.Visible = True
            CPlayer.CloseCollageM.Visible = True
            CPlayer.IconProfSelect.Visible = True
            CPlayer.IconSimpSelect.Visible = True

            CPlayer.cmChangeSz.Visible = True
            CPlayer.cmChangeSz2.Visible = True

            ' Unlike Start, Stop also shows the player-view, playback-view and main-menu
            ' selectors.
            CPlayer.oneplayerview.Visible = True
            CPlayer.twoplayerview.Visible = True
            CPlayer.eightplayerview.Visible = True

            CPlayer.playbview1.Visible = True
            CPlayer.playbview2.Visible = True
            CPlayer.playbview3.Visible = True
            CPlayer.playbview4.Visible = True
            CPlayer.playbview5.Visible = True
            CPlayer.playbview6.Visible = True
            CPlayer.playbview7.Visible = True
            CPlayer.playbview8.Visible = True

            CPlayer.PicturesMainSel.Visible = True
            CPlayer.ConfigMainSel.Visible = True
            CPlayer.PlayersMainSel.Visible = True
            CPlayer.MiscMainSel.Visible = True
            CPlayer.HelpMainSel.Visible = True

            CPlayer.PicContrlsIcon.Location = New System.Drawing.Point(4, 4)
            CPlayer.ViewAllFrontPictures.Location = New System.Drawing.Point(28, 4)
            CPlayer.PicWebPanel.Location = New System.Drawing.Point(52, 4)
            CPlayer.Functions.Location = New System.Drawing.Point(131, 4)
            CPlayer.tracksInf.Location = New System.Drawing.Point(158, 4)

            CPlayer.OpenMixingIcon.Location = New System.Drawing.Point(182, 4)
            CPlayer.SongFunctionAccessMnu.Location = New System.Drawing.Point(208, 4)

            CPlayer.oneplayerview.Location = New System.Drawing.Point(283, 4)
            CPlayer.twoplayerview.Location = New System.Drawing.Point(307, 4)
            CPlayer.eightplayerview.Location = New System.Drawing.Point(331, 4)
            CPlayer.playbview1.Location = New System.Drawing.Point(358, 4)
            CPlayer.playbview2.Location = New System.Drawing.Point(386, 4)
            CPlayer.playbview3.Location = New System.Drawing.Point(412, 4)
            CPlayer.playbview4.Location = New System.Drawing.Point(442, 4)
            CPlayer.playbview5.Location = New System.Drawing.Point(469, 4)
            CPlayer.playbview6.Location = New System.Drawing.Point(498, 4)
            CPlayer.playbview7.Location = New System.Drawing.Point(527, 4)
            CPlayer.playbview8.Location = New System.Drawing.Point(555, 4)

            CPlayer.AccessLocationSrc.Location = New System.Drawing.Point(632, 4)
            CPlayer.LoadAllWebPages.Location = New System.Drawing.Point(658, 4)

            CPlayer.MovingIcons.Location = New System.Drawing.Point(686, 4)
            CPlayer.StopIconMoving.Location = New System.Drawing.Point(712, 4)

            CPlayer.PlayNamePanelAccess.Location = New System.Drawing.Point(797, 4)
            CPlayer.ViewPlayNamesPnl.Location = New System.Drawing.Point(820, 4)
            CPlayer.CloseCollageM.Location = New System.Drawing.Point(843, 4)

            ' Timer367, started by the Start button, is stopped only after the layout has been
            ' restored.
            CPlayer.Timer367.Stop()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub MinimixeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimixeMenu.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch : End Try
    End Sub
    Private Sub MaximizeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaximizeMenu.Click
        Try
            ' Despite the menu name, this sets the window to Normal rather than maximizing it.
            Me.WindowState = FormWindowState.Normal
        Catch : End Try
    End Sub
    Private Sub MesgFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgFont.Click

    End Sub

    ''' <summary>
    ''' Grab point in the client coordinates of whichever control last reported a mouse move; shared
    ''' by the three MouseMove handlers below.
    ''' </summary>
    Private mPrevPos As New Point
    Private Sub MesgFont_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgFont.MouseMove
        Try
            ' sz is the cursor's offset from the grab point. Example: grab at (10,10) and the
            ' cursor moves to (15,10), so sz is (5,0), the window moves 5 px right, and mPrevPos
            ' is set back to (10,10) because the cursor now sits there again relative to the moved
            ' window.
            Dim sz As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location = Location + sz
                mPrevPos = e.Location - sz
            Else
                ' Each move without the left button re-takes the grab point, so a drag that starts
                ' on another control uses that control's own coordinates.
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub
    Private Sub MesgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgColor.Click

    End Sub

    Private Sub MesgColor_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgColor.MouseMove
        Try
            ' Same drag arithmetic as MesgFont_MouseMove; dragging on MesgColor moves the whole
            ' window.
            Dim sz As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location = Location + sz
                mPrevPos = e.Location - sz
            Else
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub
    Private Sub ControlReset_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' Same drag arithmetic for presses on the form's own surface.
            Dim sz As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location = Location + sz
                mPrevPos = e.Location - sz
            Else
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub
End Class

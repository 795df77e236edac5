' Scan is a draggable, fading popup form that starts and stops a music scan and a picture scan by
' driving controls and timers on the CPlayer form, and it keeps no scan state of its own. Starting
' a music scan checks that at least one player group is ticked, stops CPlayer's group timers, and
' copies each visible player's slider volume into that player before starting its timer. It then
' starts or stops one timer per group according to CPlayer's three group checkboxes. Stopping only
' clears CPlayer's master checkbox. Every handler discards any exception it catches.
Partial Public Class Scan
    Inherits System.Windows.Forms.Form

    Private Sub ScanBtn_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScanBtn.MouseClick

        Try

            ScanBtn.Visible = False
            StopScanBtn.Visible = True


            ' CheckState has three values, so an Indeterminate master box is left alone here. It
            ' then fails the Checked test further down, which sends the run to the branch that
            ' stops every group timer and clears the group boxes.
            If CPlayer.VolumeSliderActv.CheckState = CheckState.Unchecked Then
                CPlayer.VolumeSliderActv.CheckState = CheckState.Checked
            End If

            ' Blocks the UI thread for half a second, so neither form repaints or takes input
            ' during the pause.
            System.Threading.Thread.Sleep(500)

            ' Uses And, so all three boxes are read even when the first is checked. The prompt
            ' appears only when none of the three is ticked, and the button swap is undone before
            ' returning.
            If CPlayer.VolumeSlidTwoP.CheckState = CheckState.Unchecked And CPlayer.VolumeSlidEightP.CheckState = CheckState.Unchecked And CPlayer.VolumeSlidMainP.CheckState = CheckState.Unchecked Then

                MsgBox("Please Select the Players for the Music Scan." & vbCr & vbCr & "Favor de Seleccionar los Reproductores para el Rastreo de Música.", MsgBoxStyle.Information, "Pelnelia")
                ScanBtn.Visible = True
                StopScanBtn.Visible = False
                Exit Sub

            End If

            CPlayer.randomplayers.CheckState = CheckState.Unchecked

            ' Stops the whole 341–362 block and Timers 33–40, so the starts below begin from
            ' stopped timers. Timers 374 and 376 are not in this list and are handled only by the
            ' group code further down.
            CPlayer.Timer341.Stop()
            CPlayer.Timer342.Stop()
            CPlayer.Timer343.Stop()
            CPlayer.Timer344.Stop()
            CPlayer.Timer345.Stop()
            CPlayer.Timer346.Stop()
            CPlayer.Timer347.Stop()
            CPlayer.Timer348.Stop()
            CPlayer.Timer349.Stop()
            CPlayer.Timer350.Stop()
            CPlayer.Timer351.Stop()
            CPlayer.Timer352.Stop()
            CPlayer.Timer353.Stop()
            CPlayer.Timer354.Stop()
            CPlayer.Timer355.Stop()
            CPlayer.Timer356.Stop()
            CPlayer.Timer357.Stop()
            CPlayer.Timer358.Stop()
            CPlayer.Timer359.Stop()
            CPlayer.Timer360.Stop()
            CPlayer.Timer361.Stop()
            CPlayer.Timer362.Stop()
            CPlayer.Timer33.Stop()
            CPlayer.Timer34.Stop()
            CPlayer.Timer35.Stop()
            CPlayer.Timer36.Stop()
            CPlayer.Timer37.Stop()
            CPlayer.Timer38.Stop()
            CPlayer.Timer39.Stop()
            CPlayer.Timer40.Stop()


            If CPlayer.ViewReprod1.CheckState = CheckState.Checked AndAlso CreatePic15.TrackBar1.Value > 0 Then

            End If

            ' Players 2 to 8 each follow the same pattern: a player is skipped when it is hidden
            ' or its slider is at 0. For example, with ViewReprod3 checked and TrackBar3 at 40,
            ' cmplayer3's volume becomes 40 and Timer27 starts.
            If CPlayer.ViewReprod2.CheckState = CheckState.Checked AndAlso CPlayer.TrackBar2.Value > 0 Then

                CPlayer.cmplayer2.settings.volume = CPlayer.TrackBar2.Value
                CPlayer.Timer26.Start()

            End If

            If CPlayer.ViewReprod3.CheckState = CheckState.Checked AndAlso CPlayer.TrackBar3.Value > 0 Then

                CPlayer.cmplayer3.settings.volume = CPlayer.TrackBar3.Value
                CPlayer.Timer27.Start()

            End If

            If CPlayer.ViewReprod4.CheckState = CheckState.Checked AndAlso CPlayer.TrackBar4.Value > 0 Then

                CPlayer.cmplayer4.settings.volume = CPlayer.TrackBar4.Value
                CPlayer.Timer28.Start()

            End If

            If CPlayer.ViewReprod5.CheckState = CheckState.Checked AndAlso CPlayer.TrackBar5.Value > 0 Then

                CPlayer.cmplayer5.settings.volume = CPlayer.TrackBar5.Value
                CPlayer.Timer29.Start()

            End If

            If CPlayer.ViewReprod6.CheckState = CheckState.Checked AndAlso CPlayer.TrackBar6.Value > 0 Then

                CPlayer.cmplayer6.settings.volume = CPlayer.TrackBar6.Value
                CPlayer.Timer30.Start()

            End If

            If CPlayer.ViewReprod7.CheckState = CheckState.Checked AndAlso CPlayer.TrackBar7.Value > 0 Then

                CPlayer.cmplayer7.settings.volume = CPlayer.TrackBar7.Value
                CPlayer.Timer31.Start()

            End If

            If CPlayer.ViewReprod8.CheckState = CheckState.Checked AndAlso CPlayer.TrackBar8.Value > 0 Then

                CPlayer.cmplayer8.settings.volume = CPlayer.TrackBar8.Value
                CPlayer.Timer32.Start()

            End If

            If CPlayer.VolumeSliderActv.CheckState = CheckState.Checked Then

                ' The two halves differ only in Timer33, which starts when player 1's slider on
                ' OPTIONS MENU I (CreatePic15.TrackBar1) is off 100 and fades it up. The group
                ' handling is the same in both.
                If CreatePic15.TrackBar1.Value = 100 Then

                    ' Two-player group: when ticked, only Timer360 is started here, and when
                    ' unticked both 360 and 361 are stopped.
                    If CPlayer.VolumeSlidTwoP.CheckState = CheckState.Checked Then

                        CPlayer.Timer360.Start()

                    Else

                        CPlayer.Timer360.Stop()
                        CPlayer.Timer361.Stop()

                    End If

                    ' Eight-player group: when ticked, only Timer352 is started. When unticked,
                    ' every timer from 341 to 362 is stopped except 360 and 361, which belong to
                    ' the two-player group.
                    If CPlayer.VolumeSlidEightP.CheckState = CheckState.Checked Then

                        CPlayer.Timer352.Start()

                    Else

                        CPlayer.Timer352.Stop()
                        CPlayer.Timer353.Stop()
                        CPlayer.Timer354.Stop()
                        CPlayer.Timer355.Stop()
                        CPlayer.Timer356.Stop()
                        CPlayer.Timer357.Stop()
                        CPlayer.Timer358.Stop()
                        CPlayer.Timer359.Stop()
                        CPlayer.Timer341.Stop()
                        CPlayer.Timer342.Stop()
                        CPlayer.Timer343.Stop()
                        CPlayer.Timer344.Stop()
                        CPlayer.Timer345.Stop()
                        CPlayer.Timer346.Stop()
                        CPlayer.Timer347.Stop()
                        CPlayer.Timer348.Stop()
                        CPlayer.Timer349.Stop()
                        CPlayer.Timer350.Stop()
                        CPlayer.Timer351.Stop()
                        CPlayer.Timer362.Stop()

                    End If


                    ' Main-player group uses Timer374; when unticked, Timer376 is stopped along
                    ' with it.
                    If CPlayer.VolumeSlidMainP.CheckState = CheckState.Checked Then

                        CPlayer.Timer374.Start()

                    Else

                        CPlayer.Timer374.Stop()
                        CPlayer.Timer376.Stop()


                    End If

                Else

                    ' The outer test already ruled out 100, so this condition holds every time the
                    ' branch runs, and Timer33 always starts here.
                    If CreatePic15.TrackBar1.Value <> 100 Then

                        CPlayer.Timer33.Start()
                    End If


                    If CPlayer.VolumeSlidTwoP.CheckState = CheckState.Checked Then

                        CPlayer.Timer360.Start()

                    Else

                        CPlayer.Timer360.Stop()
                        CPlayer.Timer361.Stop()

                    End If

                    If CPlayer.VolumeSlidEightP.CheckState = CheckState.Checked Then

                        CPlayer.Timer352.Start()

                    Else

                        CPlayer.Timer352.Stop()
                        CPlayer.Timer353.Stop()
                        CPlayer.Timer354.Stop()
                        CPlayer.Timer355.Stop()
                        CPlayer.Timer356.Stop()
                        CPlayer.Timer357.Stop()
                        CPlayer.Timer358.Stop()
                        CPlayer.Timer359.Stop()
                        CPlayer.Timer341.Stop()
                        CPlayer.Timer342.Stop()
                        CPlayer.Timer343.Stop()
                        CPlayer.Timer344.Stop()
                        CPlayer.Timer345.Stop()
                        CPlayer.Timer346.Stop()
                        CPlayer.Timer347.Stop()
                        CPlayer.Timer348.Stop()
                        CPlayer.Timer349.Stop()
                        CPlayer.Timer350.Stop()
                        CPlayer.Timer351.Stop()
                        CPlayer.Timer362.Stop()

                    End If


                    If CPlayer.VolumeSlidMainP.CheckState = CheckState.Checked Then

                        CPlayer.Timer374.Start()

                    Else

                        CPlayer.Timer374.Stop()
                        CPlayer.Timer376.Stop()


                    End If


                End If

            Else

                ' Reached when the master box is not Checked. Timers 341–362 are stopped and all
                ' three group boxes are cleared, so a later scan must have its groups ticked
                ' again; Timers 374 and 376 are not touched here.
                CPlayer.Timer341.Stop()
                CPlayer.Timer342.Stop()
                CPlayer.Timer343.Stop()
                CPlayer.Timer344.Stop()
                CPlayer.Timer345.Stop()
                CPlayer.Timer346.Stop()
                CPlayer.Timer347.Stop()
                CPlayer.Timer348.Stop()
                CPlayer.Timer349.Stop()
                CPlayer.Timer350.Stop()
                CPlayer.Timer351.Stop()
                CPlayer.Timer352.Stop()
                CPlayer.Timer353.Stop()
                CPlayer.Timer354.Stop()
                CPlayer.Timer355.Stop()
                CPlayer.Timer356.Stop()
                CPlayer.Timer357.Stop()
                CPlayer.Timer358.Stop()
                CPlayer.Timer359.Stop()
                CPlayer.Timer360.Stop()
                CPlayer.Timer361.Stop()
                CPlayer.Timer362.Stop()

                CPlayer.VolumeSlidEightP.CheckState = CheckState.Unchecked
                CPlayer.VolumeSlidTwoP.CheckState = CheckState.Unchecked
                CPlayer.VolumeSlidMainP.CheckState = CheckState.Unchecked

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only clears CPlayer's master box. It does not stop timers or swap the Scan and Stop buttons
    ''' back.
    ''' </summary>
    Private Sub StopScanBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopScanBtn.Click
        Try
            CPlayer.VolumeSliderActv.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ScanClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanClose.Click
        Try
            ' Closing raises FormClosing, which runs the fade-out before the form goes away.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Scan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Opacity climbs from 0 in steps of 0.1 with a 50 ms pause each, about 0.6 s blocking
            ' the UI thread. The bound of 1.1 lets the loop still run when rounding leaves the sum
            ' just under 1.1. Windows Forms limits Opacity to the range 0 to 1, so the last step
            ' shows fully opaque.
            Me.AllowTransparency = True
            Dim i As Double = 0
            While i <= 1.1
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(50)
                i = i + 0.1
            End While
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Scan_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Steps Opacity down through 0.9, 0.8 … 0.1, nine steps at 50 ms, about 0.45 s. The
            ' close is never cancelled.
            Dim Op As Integer = 90
            While Op >= 10
                Me.Opacity = Op / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                Op = Op - 10
            End While
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MesgFont_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgFont.MouseMove

        Try

            ' mPrevPos is the drag anchor, shared by this handler and the two below, and it is
            ' measured in the sender's own coordinates. The delta is how far the pointer has moved
            ' from that anchor.
            Dim vDeltas = New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + vDeltas
                ' This works out to the old mPrevPos, so the anchor stays put while dragging. The
                ' control moves with the form, keeping the pointer near the anchor. For example,
                ' with the anchor at (10,10) and the pointer at (15,12), the form moves by (5,2)
                ' and the anchor stays (10,10).
                mPrevPos = e.Location - vDeltas
            Else
                ' With no left button held, the anchor follows the pointer, so a drag starts from
                ' the point where the button goes down.
                mPrevPos = e.Location
            End If

        Catch

        End Try

    End Sub

    Private Sub MesgColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgColor.MouseMove

        Try

            ' Same drag logic as MesgFont, using the shared mPrevPos anchor.
            Dim vDeltas = New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + vDeltas
                mPrevPos = e.Location - vDeltas
            Else
                mPrevPos = e.Location
            End If

        Catch

        End Try

    End Sub

    Private Sub ScanPics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanPics.Click

        Try

            ' Ticking CPlayer's MainPicRandomChk is the only action taken to start the picture
            ' scan; StopScanPics below clears it.
            CPlayer.MainPicRandomChk.CheckState = CheckState.Checked

        Catch ex As Exception

        End Try


    End Sub

    Private Sub StopScanPics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopScanPics.Click

        Try

            CPlayer.MainPicRandomChk.CheckState = CheckState.Unchecked

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Scan_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        Try

            ' Lets the form be dragged by its own background, using the same shared anchor as the
            ' two label handlers.
            Dim vDeltas = New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + vDeltas
                mPrevPos = e.Location - vDeltas
            Else
                mPrevPos = e.Location
            End If

        Catch

        End Try

    End Sub

End Class

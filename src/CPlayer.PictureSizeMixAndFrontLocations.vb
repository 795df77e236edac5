' Animates picture sizes and places front pictures on the player form. Grow timers enlarge a
' CreatePic box by a step read from a text box on each tick and snap it back to 0x0 once it
' reaches 605 high or 868 wide. Shrink timers take the step off and restore 217 wide by 305 high
' when a side reaches 0. Two mix check boxes exclude each other: checking one unchecks the other,
' which stops that mode's timers, then starts or stops its own eight timers from a row of
' selection boxes. Other handlers move and persist front pictures and copy saved entries into list
' boxes, and every handler swallows all exceptions.
Imports VB = Microsoft.VisualBasic
Imports WMPLib


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grow step for CreatePic4. The step is parsed again from PictureGroSizingInp2 on every tick,
    ''' so an edit takes effect on the next tick. Empty or non-numeric text makes CInt throw and the
    ''' empty Catch skips the tick; decimal text is rounded by CInt. Height and width grow by the
    ''' same amount. Example: from 0x0 with step 10, height reaches 610 after 61 ticks, which passes
    ''' 605 while width is also 610 and still below 868, so the box collapses to 0x0 and the cycle
    ''' starts again.
    ''' </summary>
    Public Sub Timer280_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer280.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PictureGroSizingInp2.Text)
            CreatePic4.Height += PicIncreaseBy1
            CreatePic4.Width += PicIncreaseBy1
            ' Or evaluates both sides, and either limit alone triggers the reset. Using >= rather
            ' than = catches a step that jumps past the limit, as in the 610 example above.
            If (CreatePic4.Height >= 605 Or CreatePic4.Width >= 868) Then
                CreatePic4.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same grow-and-wrap cycle as Timer280, applied to CreatePic5 and reading the same shared step
    ''' box.
    ''' </summary>
    Public Sub Timer281_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer281.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PictureGroSizingInp2.Text)
            CreatePic5.Height += PicIncreaseBy1
            CreatePic5.Width += PicIncreaseBy1
            If (CreatePic5.Height >= 605 Or CreatePic5.Width >= 868) Then
                CreatePic5.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same grow-and-wrap cycle for CreatePic6, with the same shared step and limits.
    ''' </summary>
    Public Sub Timer282_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer282.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PictureGroSizingInp2.Text)
            CreatePic6.Height += PicIncreaseBy1
            CreatePic6.Width += PicIncreaseBy1
            If (CreatePic6.Height >= 605 Or CreatePic6.Width >= 868) Then
                CreatePic6.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same grow-and-wrap cycle for CreatePic7.
    ''' </summary>
    Public Sub Timer283_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer283.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PictureGroSizingInp2.Text)
            CreatePic7.Height += PicIncreaseBy1
            CreatePic7.Width += PicIncreaseBy1
            If (CreatePic7.Height >= 605 Or CreatePic7.Width >= 868) Then
                CreatePic7.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same grow-and-wrap cycle for CreatePic8.
    ''' </summary>
    Public Sub Timer284_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer284.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PictureGroSizingInp2.Text)
            CreatePic8.Height += PicIncreaseBy1
            CreatePic8.Width += PicIncreaseBy1
            If (CreatePic8.Height >= 605 Or CreatePic8.Width >= 868) Then
                CreatePic8.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Places front picture 1, but only when its check box is ticked; otherwise the click does
    ''' nothing.
    ''' </summary>
    Public Sub FrntPicLocSv1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv1.Click
        Try
            If (FrontPicchk1.CheckState = CheckState.Checked) Then
                ' Both coordinates are parsed before anything changes. A non-numeric X or Y throws
                ' here, so visibility, location and stored settings stay as they were. Example: X
                ' "120" and Y "40" put DjPicbox1 at (120, 40).
                Dim PocX As Integer = CInt(FrontPicX1.Text)
                Dim PocY As Integer = CInt(FrontPicY1.Text)
                DjPicbox1.Visible = True
                DjPicbox1.Location = New Point(PocX, PocY)
                ' The raw text is stored rather than the parsed number, so any reader of these
                ' settings has to parse it again. Save writes the settings out so they outlast the
                ' session.
                My.Settings.FrontPicX1 = FrontPicX1.Text
                My.Settings.FrontPicY1 = FrontPicY1.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same guarded parse, place and save sequence as slot 1, for DjPicbox2 and its two settings.
    ''' </summary>
    Public Sub FrntPicLocSv2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv2.Click
        Try
            If (FrontPicchk2.CheckState = CheckState.Checked) Then
                Dim PocX As Integer = CInt(FrontPicX2.Text)
                Dim PocY As Integer = CInt(FrontPicY2.Text)
                DjPicbox2.Visible = True
                DjPicbox2.Location = New Point(PocX, PocY)
                My.Settings.FrontPicX2 = FrontPicX2.Text
                My.Settings.FrontPicY2 = FrontPicY2.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence for DjPicbox3.
    ''' </summary>
    Public Sub FrntPicLocSv3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv3.Click
        Try
            If (FrontPicchk3.CheckState = CheckState.Checked) Then
                Dim PocX As Integer = CInt(FrontPicX3.Text)
                Dim PocY As Integer = CInt(FrontPicY3.Text)
                DjPicbox3.Visible = True
                DjPicbox3.Location = New Point(PocX, PocY)
                My.Settings.FrontPicX3 = FrontPicX3.Text
                My.Settings.FrontPicY3 = FrontPicY3.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence for DjPicbox4.
    ''' </summary>
    Public Sub FrntPicLocSv4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv4.Click
        Try
            If (FrontPicchk4.CheckState = CheckState.Checked) Then
                Dim PocX As Integer = CInt(FrontPicX4.Text)
                Dim PocY As Integer = CInt(FrontPicY4.Text)
                DjPicbox4.Visible = True
                DjPicbox4.Location = New Point(PocX, PocY)
                My.Settings.FrontPicX4 = FrontPicX4.Text
                My.Settings.FrontPicY4 = FrontPicY4.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence for DjPicbox5.
    ''' </summary>
    Public Sub FrntPicLocSv5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv5.Click
        Try
            If (FrontPicchk5.CheckState = CheckState.Checked) Then
                Dim PocX As Integer = CInt(FrontPicX5.Text)
                Dim PocY As Integer = CInt(FrontPicY5.Text)
                DjPicbox5.Visible = True
                DjPicbox5.Location = New Point(PocX, PocY)
                My.Settings.FrontPicX5 = FrontPicX5.Text
                My.Settings.FrontPicY5 = FrontPicY5.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence for DjPicbox6.
    ''' </summary>
    Public Sub FrntPicLocSv6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv6.Click
        Try
            If (FrontPicchk6.CheckState = CheckState.Checked) Then
                Dim PocX As Integer = CInt(FrontPicX6.Text)
                Dim PocY As Integer = CInt(FrontPicY6.Text)
                DjPicbox6.Visible = True
                DjPicbox6.Location = New Point(PocX, PocY)
                My.Settings.FrontPicX6 = FrontPicX6.Text
                My.Settings.FrontPicY6 = FrontPicY6.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence for DjPicbox7.
    ''' </summary>
    Public Sub FrntPicLocSv7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv7.Click
        Try
            If (FrontPicchk7.CheckState = CheckState.Checked) Then
                Dim PocX As Integer = CInt(FrontPicX7.Text)
                Dim PocY As Integer = CInt(FrontPicY7.Text)
                DjPicbox7.Visible = True
                DjPicbox7.Location = New Point(PocX, PocY)
                My.Settings.FrontPicX7 = FrontPicX7.Text
                My.Settings.FrontPicY7 = FrontPicY7.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence for DjPicbox8.
    ''' </summary>
    Public Sub FrntPicLocSv8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrntPicLocSv8.Click
        Try
            If (FrontPicchk8.CheckState = CheckState.Checked) Then
                Dim PocX As Integer = CInt(FrontPicX8.Text)
                Dim PocY As Integer = CInt(FrontPicY8.Text)
                DjPicbox8.Visible = True
                DjPicbox8.Location = New Point(PocX, PocY)
                My.Settings.FrontPicX8 = FrontPicX8.Text
                My.Settings.FrontPicY8 = FrontPicY8.Text
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mix mode 1. Checking it clears every competing size mode and then runs Timer100 to Timer107
    ''' according to the selection boxes PicChngeSel1 to PicChngeSel8.
    ''' </summary>
    Public Sub PicShrGroSizeMixChk1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicShrGroSizeMixChk1.CheckedChanged
        Try
            If (PicShrGroSizeMixChk1.CheckState = CheckState.Checked) Then
                ' Unchecking PicShrGroSizeMixChk2 raises its CheckedChanged handler below. That
                ' handler's Else branch stops Timer285 to Timer292, so the two mix modes never
                ' leave their timers running together. Assigning Unchecked to a box that is
                ' already unchecked raises no event.
                PicShrGroSizeMixChk2.CheckState = CheckState.Unchecked
                PicShrinkSizeChk1.CheckState = CheckState.Unchecked
                PicShrinkSizeChk2.CheckState = CheckState.Unchecked
                PictureGroSizingChk1.CheckState = CheckState.Unchecked
                PictureGroSizingChk2.CheckState = CheckState.Unchecked


                ' Each selection box decides on its own whether its timer runs, so any subset of
                ' the eight can animate. The boxes are read only when this handler runs, so a
                ' later change to a selection box takes effect only after this box is toggled
                ' again.
                If (PicChngeSel1.CheckState = CheckState.Checked) Then
                    Timer100.Start()
                Else
                    Timer100.Stop()
                End If
                If (PicChngeSel2.CheckState = CheckState.Checked) Then
                    Timer101.Start()
                Else
                    Timer101.Stop()
                End If
                If (PicChngeSel3.CheckState = CheckState.Checked) Then
                    Timer102.Start()
                Else
                    Timer102.Stop()
                End If
                If (PicChngeSel4.CheckState = CheckState.Checked) Then
                    Timer103.Start()
                Else
                    Timer103.Stop()
                End If
                If (PicChngeSel5.CheckState = CheckState.Checked) Then
                    Timer104.Start()
                Else
                    Timer104.Stop()
                End If
                If (PicChngeSel6.CheckState = CheckState.Checked) Then
                    Timer105.Start()
                Else
                    Timer105.Stop()
                End If
                If (PicChngeSel7.CheckState = CheckState.Checked) Then
                    Timer106.Start()
                Else
                    Timer106.Stop()
                End If
                If (PicChngeSel8.CheckState = CheckState.Checked) Then
                    Timer107.Start()
                Else
                    Timer107.Stop()
                End If
            Else
                ' Turning mix mode 1 off re-enables three alternative mode boxes and stops all
                ' eight of its timers, whatever the selection boxes say.
                PicShrGroSizeMixChk1.CheckState = CheckState.Unchecked
                PicShrGroSizeMixChk2.Enabled = True
                PictureGroSizingChk1.Enabled = True
                PicShrinkSizeChk1.Enabled = True
                Timer100.Stop()
                Timer101.Stop()
                Timer102.Stop()
                Timer103.Stop()
                Timer104.Stop()
                Timer105.Stop()
                Timer106.Stop()
                Timer107.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mix-mode grow step for CreatePic1. It uses the same 605 and 868 wrap to 0x0 as the plain
    ''' grow timers but reads its step from PicShrGroSizeMixInp2, so the mix and plain grow speeds
    ''' are set separately.
    ''' </summary>
    Public Sub Timer285_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer285.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PicShrGroSizeMixInp2.Text)
            CreatePic1.Height += PicIncreaseBy1
            CreatePic1.Width += PicIncreaseBy1
            If (CreatePic1.Height >= 605 Or CreatePic1.Width >= 868) Then
                CreatePic1.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same mix-mode grow cycle for CreatePic2.
    ''' </summary>
    Public Sub Timer286_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer286.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PicShrGroSizeMixInp2.Text)
            CreatePic2.Height += PicIncreaseBy1
            CreatePic2.Width += PicIncreaseBy1
            If (CreatePic2.Height >= 605 Or CreatePic2.Width >= 868) Then
                CreatePic2.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same mix-mode grow cycle for CreatePic3.
    ''' </summary>
    Public Sub Timer287_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer287.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PicShrGroSizeMixInp2.Text)
            CreatePic3.Height += PicIncreaseBy1
            CreatePic3.Width += PicIncreaseBy1
            If (CreatePic3.Height >= 605 Or CreatePic3.Width >= 868) Then
                CreatePic3.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same mix-mode grow cycle for CreatePic4. Timer280 also grows this box, so if both run, each
    ''' tick of either one adds its own step.
    ''' </summary>
    Public Sub Timer288_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer288.Tick
        Try
            Dim PicIncreaseBy1 As Integer = CInt(PicShrGroSizeMixInp2.Text)
            CreatePic4.Height += PicIncreaseBy1
            CreatePic4.Width += PicIncreaseBy1
            If (CreatePic4.Height >= 605 Or CreatePic4.Width >= 868) Then
                CreatePic4.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink half of the mix, for CreatePic5. Each side loses the step read from
    ''' PicShrSizeMixInp2, and the box is restored to 217 wide by 305 high when a side equals 0.
    ''' Example: from 217x305 with step 1, width reaches 0 after 217 ticks while height is 88, and
    ''' the box resets.
    ''' </summary>
    Public Sub Timer289_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer289.Tick
        Try
            Dim PicShrBBy1 As Integer = CInt(PicShrSizeMixInp2.Text)
            CreatePic5.Height -= PicShrBBy1
            CreatePic5.Width -= PicShrBBy1
            ' Only a side that is exactly 0 triggers the restore; Or checks both sides on each
            ' tick.
            If (CreatePic5.Height = 0 Or CreatePic5.Width = 0) Then
                CreatePic5.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink-and-restore cycle for CreatePic6, sharing the same step box.
    ''' </summary>
    Public Sub Timer290_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer290.Tick
        Try
            Dim PicShrBBy1 As Integer = CInt(PicShrSizeMixInp2.Text)
            CreatePic6.Height -= PicShrBBy1
            CreatePic6.Width -= PicShrBBy1
            If (CreatePic6.Height = 0 Or CreatePic6.Width = 0) Then
                CreatePic6.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink-and-restore cycle for CreatePic7.
    ''' </summary>
    Public Sub Timer291_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer291.Tick
        Try
            Dim PicShrBBy1 As Integer = CInt(PicShrSizeMixInp2.Text)
            CreatePic7.Height -= PicShrBBy1
            CreatePic7.Width -= PicShrBBy1
            If (CreatePic7.Height = 0 Or CreatePic7.Width = 0) Then
                CreatePic7.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink-and-restore cycle for CreatePic8.
    ''' </summary>
    Public Sub Timer292_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer292.Tick
        Try
            Dim PicShrBBy1 As Integer = CInt(PicShrSizeMixInp2.Text)
            CreatePic8.Height -= PicShrBBy1
            CreatePic8.Width -= PicShrBBy1
            If (CreatePic8.Height = 0 Or CreatePic8.Width = 0) Then
                CreatePic8.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mix mode 2. Pictures 1 to 4 grow through Timer285 to Timer288, and pictures 5 to 8 shrink
    ''' through Timer289 to Timer292. Each timer is gated by one of PicChngeSel9 to PicChngeSel16.
    ''' </summary>
    Public Sub PicShrGroSizeMixChk2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicShrGroSizeMixChk2.CheckedChanged
        Try
            If (PicShrGroSizeMixChk2.CheckState = CheckState.Checked) Then
                ' Unchecking mix mode 1 runs its Else branch above, which stops Timer100 to
                ' Timer107, so only this mode's timers can remain active.
                PicShrGroSizeMixChk1.CheckState = CheckState.Unchecked
                PicShrinkSizeChk1.CheckState = CheckState.Unchecked
                PicShrinkSizeChk2.CheckState = CheckState.Unchecked
                PictureGroSizingChk1.CheckState = CheckState.Unchecked
                PictureGroSizingChk2.CheckState = CheckState.Unchecked

                ' Selection boxes are read only at this moment. Toggling one later has no effect
                ' until this box is unchecked and checked again.
                If (PicChngeSel9.CheckState = CheckState.Checked) Then
                    Timer285.Start()
                Else
                    Timer285.Stop()
                End If
                If (PicChngeSel10.CheckState = CheckState.Checked) Then
                    Timer286.Start()
                Else
                    Timer286.Stop()
                End If
                If (PicChngeSel11.CheckState = CheckState.Checked) Then
                    Timer287.Start()
                Else
                    Timer287.Stop()
                End If
                If (PicChngeSel12.CheckState = CheckState.Checked) Then
                    Timer288.Start()
                Else
                    Timer288.Stop()
                End If
                If (PicChngeSel13.CheckState = CheckState.Checked) Then
                    Timer289.Start()
                Else
                    Timer289.Stop()
                End If
                If (PicChngeSel14.CheckState = CheckState.Checked) Then
                    Timer290.Start()
                Else
                    Timer290.Stop()
                End If
                If (PicChngeSel15.CheckState = CheckState.Checked) Then
                    Timer291.Start()
                Else
                    Timer291.Stop()
                End If
                If (PicChngeSel16.CheckState = CheckState.Checked) Then
                    Timer292.Start()
                Else
                    Timer292.Stop()
                End If
            Else
                ' Switching off stops all eight timers and re-enables the other mix box and both
                ' grow and both shrink boxes. This is two more boxes than mix mode 1's Else branch
                ' re-enables.
                PicShrGroSizeMixChk2.CheckState = CheckState.Unchecked
                PicShrGroSizeMixChk1.Enabled = True
                PictureGroSizingChk1.Enabled = True
                PicShrinkSizeChk1.Enabled = True
                PictureGroSizingChk2.Enabled = True
                PicShrinkSizeChk2.Enabled = True
                Timer285.Stop()
                Timer286.Stop()
                Timer287.Stop()
                Timer288.Stop()
                Timer289.Stop()
                Timer290.Stop()
                Timer291.Stop()
                Timer292.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Appends each saved picture entry to the list box with the same number, 1 to 8. Repeated
    ''' clicks add duplicate items, and empty text still adds an empty item. If an Add throws, the
    ''' earlier boxes keep their new item and the later ones get none.
    ''' </summary>
    Public Sub UseSvedPics1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseSvedPics1.Click
        Try
            PictureListBox1.Items.Add(PicListSaved1.Text)
            PictureListBox2.Items.Add(PicListSaved2.Text)
            PictureListBox3.Items.Add(PicListSaved3.Text)
            PictureListBox4.Items.Add(PicListSaved4.Text)
            PictureListBox5.Items.Add(PicListSaved5.Text)
            PictureListBox6.Items.Add(PicListSaved6.Text)
            PictureListBox7.Items.Add(PicListSaved7.Text)
            PictureListBox8.Items.Add(PicListSaved8.Text)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same one-to-one append for slots 9 to 16, with the same duplicate and partial-failure
    ''' behaviour.
    ''' </summary>
    Public Sub UseSvedPics2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseSvedPics2.Click
        Try
            PictureListBox9.Items.Add(PicListSaved9.Text)
            PictureListBox10.Items.Add(PicListSaved10.Text)
            PictureListBox11.Items.Add(PicListSaved11.Text)
            PictureListBox12.Items.Add(PicListSaved12.Text)
            PictureListBox13.Items.Add(PicListSaved13.Text)
            PictureListBox14.Items.Add(PicListSaved14.Text)
            PictureListBox15.Items.Add(PicListSaved15.Text)
            PictureListBox16.Items.Add(PicListSaved16.Text)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same append for the eight saved text entries into TextListBox1 to TextListBox8. Each click
    ''' adds another copy of every entry.
    ''' </summary>
    Public Sub TextSvedSelect1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextSvedSelect1.Click
        Try
            TextListBox1.Items.Add(TextSavedBox1.Text)
            TextListBox2.Items.Add(TextSavedBox2.Text)
            TextListBox3.Items.Add(TextSavedBox3.Text)
            TextListBox4.Items.Add(TextSavedBox4.Text)
            TextListBox5.Items.Add(TextSavedBox5.Text)
            TextListBox6.Items.Add(TextSavedBox6.Text)
            TextListBox7.Items.Add(TextSavedBox7.Text)
            TextListBox8.Items.Add(TextSavedBox8.Text)
        Catch
        End Try
    End Sub
End Class

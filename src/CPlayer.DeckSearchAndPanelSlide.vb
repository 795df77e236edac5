' Handles numbered per-deck controls on the player form. Go buttons search a deck's song list and
' can start that deck playing. Paired buttons slide a deck's control group open or closed, using
' timers that change its height one pixel per tick. Picture-box clicks collapse a deck's player
' group, and a further set of timers keeps growing or shrinking the DJ picture boxes. Within each
' family every deck has its own copy of the handler, differing only in control and timer numbers,
' so a change to one deck usually has to be repeated for the others. Most handlers wrap their body
' in an empty Catch, so a failure silently ends the rest of that handler.
Option Compare Text
Imports WMPLib
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Imaging
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the ChordsDJList4 entry that matches search4's text and shows its 1-based position
    ''' in srchnum4. Every item is tested and the selection moves on each hit, so the last match in
    ''' the list ends up selected. For example, with items "Abc", "Xyz", "abcd" and search text
    ''' "ab", index 2 is selected and srchnum4 shows 3.
    ''' </summary>
    Sub Go4_Click(sender As Object, e As EventArgs) Handles Go4.Click
        Try
            Dim i As Integer
            For i = 0 To ChordsDJList4.Items.Count - 1
                Dim sItem As String = ChordsDJList4.Items(i)
                ' Matching is a case-insensitive substring test: InStr returns a nonzero position
                ' on a hit, which counts as True. An empty search box matches every item, because
                ' InStr returns the start position for an empty search string, so the last item
                ' gets selected.
                If InStr(sItem.ToLower(), search4.Text.ToLower(), vbTextCompare) Then
                    ' The matched index i is selected directly, so with duplicate titles the copy
                    ' that matched is the one selected.
                    ChordsDJList4.SelectedIndex = i
                End If
                ' Written on every pass, so after the loop it holds the final selection plus one.
                ' With no match the list keeps its earlier selection, and if nothing was selected
                ' SelectedIndex is -1 and 0 is shown. With an empty list the loop body never runs
                ' and srchnum4 is left as it was.
                srchnum4.Text = ChordsDJList4.SelectedIndex + 1
            Next
            ' The inner Try keeps a failure in player4 from skipping the checkbox reset below. If
            ' player4 throws, cmplayer4 stays hidden, because it is only shown after player4
            ' returns.
            If srchautoplay4.Checked = True Then
                Try
                    player4()
                    cmplayer4.Visible = True
                Catch
                End Try
            End If
            ' Cleared after every search whether or not anything played, so autoplay applies to a
            ' single search and must be ticked again for the next one.
            srchautoplay4.CheckState = CheckState.Unchecked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same search and autoplay steps as Go4_Click, applied to ChordsDJList5, search5, srchnum5,
    ''' srchautoplay5, player5 and cmplayer5.
    ''' </summary>
    Sub Go5_Click(sender As Object, e As EventArgs) Handles Go5.Click
        Try
            Dim i As Integer
            For i = 0 To ChordsDJList5.Items.Count - 1
                Dim sItem As String = ChordsDJList5.Items(i)
                If InStr(sItem.ToLower(), search5.Text.ToLower(), vbTextCompare) Then
                    ChordsDJList5.SelectedIndex = i
                End If
                srchnum5.Text = ChordsDJList5.SelectedIndex + 1
            Next
            If srchautoplay5.Checked = True Then
                Try
                    player5()
                    cmplayer5.Visible = True
                Catch
                End Try
            End If
            srchautoplay5.CheckState = CheckState.Unchecked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as Go4_Click for the deck 6 controls.
    ''' </summary>
    Sub Go6_Click(sender As Object, e As EventArgs) Handles Go6.Click
        Try
            Dim i As Integer
            For i = 0 To ChordsDJList6.Items.Count - 1
                Dim sItem As String = ChordsDJList6.Items(i)
                If InStr(sItem.ToLower(), search6.Text.ToLower(), vbTextCompare) Then
                    ChordsDJList6.SelectedIndex = i
                End If
                srchnum6.Text = ChordsDJList6.SelectedIndex + 1
            Next
            If srchautoplay6.Checked = True Then
                Try
                    player6()
                    cmplayer6.Visible = True
                Catch
                End Try
            End If
            srchautoplay6.CheckState = CheckState.Unchecked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as Go4_Click for the deck 7 controls.
    ''' </summary>
    Sub Go7_Click(sender As Object, e As EventArgs) Handles Go7.Click
        Try
            Dim i As Integer
            For i = 0 To ChordsDJList7.Items.Count - 1
                Dim sItem As String = ChordsDJList7.Items(i)
                If InStr(sItem.ToLower(), search7.Text.ToLower(), vbTextCompare) Then
                    ChordsDJList7.SelectedIndex = i
                End If
                srchnum7.Text = ChordsDJList7.SelectedIndex + 1
            Next
            If srchautoplay7.Checked = True Then
                Try
                    player7()
                    cmplayer7.Visible = True
                Catch
                End Try
            End If
            srchautoplay7.CheckState = CheckState.Unchecked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as Go4_Click for the deck 8 controls.
    ''' </summary>
    Sub Go8_Click(sender As Object, e As EventArgs) Handles Go8.Click
        Try
            Dim i As Integer
            For i = 0 To ChordsDJList8.Items.Count - 1
                Dim sItem As String = ChordsDJList8.Items(i)
                If InStr(sItem.ToLower(), search8.Text.ToLower(), vbTextCompare) Then
                    ChordsDJList8.SelectedIndex = i
                End If
                srchnum8.Text = ChordsDJList8.SelectedIndex + 1
            Next
            If srchautoplay8.Checked = True Then
                Try
                    player8()
                    cmplayer8.Visible = True
                Catch
                End Try
            End If
            srchautoplay8.CheckState = CheckState.Unchecked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Sets PlayerGroup1 to zero width and height, so it takes no space on the form while its
    ''' Visible flag is left untouched. The plyerPCbox handlers further down do the same for groups
    ''' 2 to 8.
    ''' </summary>
    Sub plyerPcbox_Click(sender As Object, e As EventArgs) Handles plyerPCbox.Click
        Try
            PlayerGroup1.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Swaps the open button for the close button, so only one of songsearch2 and songsearcherup2
    ''' is visible at a time. Timer82 opens the controls; Timer90 closes them again. Each button
    ''' stops the other's timer before starting its own. Decks 3 to 8 do the same.
    ''' </summary>
    Sub songsearch2_Click(sender As Object, e As EventArgs) Handles songsearch2.Click
        Try
            ' Groupdown2, GroupUp2 and Timer52 are changed only here. songsearcherup2_Click does
            ' not touch them, so they keep this state after the group is closed again.
            Groupdown2.Visible = False
            Timer52.Enabled = True
            GroupUp2.Visible = True
            songsearch2.Visible = False
            ' Timer90 is stopped first so that a close still in progress cannot keep shrinking
            ' playergrpcontrls2 while Timer82 grows it.
            Timer90.Enabled = False
            Timer82.Enabled = True
            songsearcherup2.Visible = True
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Deck 3 version: Timer54 and the deck 3 group boxes are set, Timer91 is stopped and Timer83
    ''' starts the opening slide.
    ''' </summary>
    Sub songsearch3_Click(sender As Object, e As EventArgs) Handles songsearch3.Click
        Try
            Groupdown3.Visible = False
            Timer54.Enabled = True
            GroupUp3.Visible = True
            songsearch3.Visible = False
            Timer91.Enabled = False
            Timer83.Enabled = True
            songsearcherup3.Visible = True
        Catch : End Try
    End Sub
    Sub songsearch4_Click(sender As Object, e As EventArgs) Handles songsearch4.Click
        Try
            Groupdown4.Visible = False
            Timer56.Enabled = True
            GroupUp4.Visible = True
            songsearch4.Visible = False
            Timer92.Enabled = False
            Timer84.Enabled = True
            songsearcherup4.Visible = True
        Catch : End Try
    End Sub
    Sub songsearch5_Click(sender As Object, e As EventArgs) Handles songsearch5.Click
        Try
            Groupdown5.Visible = False
            Timer58.Enabled = True
            GroupUp5.Visible = True
            songsearch5.Visible = False
            Timer93.Enabled = False
            Timer85.Enabled = True
            songsearcherup5.Visible = True
        Catch : End Try
    End Sub
    Sub songsearch6_Click(sender As Object, e As EventArgs) Handles songsearch6.Click
        Try
            Groupdown6.Visible = False
            Timer60.Enabled = True
            GroupUp6.Visible = True
            songsearch6.Visible = False
            Timer94.Enabled = False
            Timer86.Enabled = True
            songsearcherup6.Visible = True
        Catch : End Try
    End Sub
    Sub songsearch7_Click(sender As Object, e As EventArgs) Handles songsearch7.Click
        Try
            Groupdown7.Visible = False
            Timer62.Enabled = True
            GroupUp7.Visible = True
            songsearch7.Visible = False
            Timer95.Enabled = False
            Timer87.Enabled = True
            songsearcherup7.Visible = True
        Catch : End Try
    End Sub
    Sub songsearch8_Click(sender As Object, e As EventArgs) Handles songsearch8.Click
        Try
            Groupdown8.Visible = False
            Timer64.Enabled = True
            GroupUp8.Visible = True
            songsearch8.Visible = False
            Timer96.Enabled = False
            Timer88.Enabled = True
            songsearcherup8.Visible = True
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Reverses the opening: Timer82 is stopped so growth cannot continue, Timer90 starts shrinking
    ''' playergrpcontrls2, and the open button comes back.
    ''' </summary>
    Sub songsearcherup2_Click(sender As Object, e As EventArgs) Handles songsearcherup2.Click
        Try
            songsearcherup2.Visible = False
            Timer82.Enabled = False
            Timer90.Enabled = True
            songsearch2.Visible = True
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Deck 3 version: stops Timer83 and starts Timer91.
    ''' </summary>
    Sub songsearcherup3_Click(sender As Object, e As EventArgs) Handles songsearcherup3.Click
        Try
            songsearcherup3.Visible = False
            Timer83.Enabled = False
            Timer91.Enabled = True
            songsearch3.Visible = True
        Catch : End Try
    End Sub
    Sub songsearcherup4_Click(sender As Object, e As EventArgs) Handles songsearcherup4.Click
        Try
            songsearcherup4.Visible = False
            Timer84.Enabled = False
            Timer92.Enabled = True
            songsearch4.Visible = True
        Catch : End Try
    End Sub
    Sub songsearcherup5_Click(sender As Object, e As EventArgs) Handles songsearcherup5.Click
        Try
            songsearcherup5.Visible = False
            Timer85.Enabled = False
            Timer93.Enabled = True
            songsearch5.Visible = True
        Catch : End Try
    End Sub
    Sub songsearcherup6_Click(sender As Object, e As EventArgs) Handles songsearcherup6.Click
        Try
            songsearcherup6.Visible = False
            Timer86.Enabled = False
            Timer94.Enabled = True
            songsearch6.Visible = True
        Catch : End Try
    End Sub
    Sub songsearcherup7_Click(sender As Object, e As EventArgs) Handles songsearcherup7.Click
        Try
            songsearcherup7.Visible = False
            Timer87.Enabled = False
            Timer95.Enabled = True
            songsearch7.Visible = True
        Catch : End Try
    End Sub
    Sub songsearcherup8_Click(sender As Object, e As EventArgs) Handles songsearcherup8.Click
        Try
            songsearcherup8.Visible = False
            Timer88.Enabled = False
            Timer96.Enabled = True
            songsearch8.Visible = True
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Grows playergrpcontrls2 by one pixel per tick and stops when the height equals 170. From the
    ''' closed height of 38 that takes 132 ticks. The test is for equality, so the timer stops only
    ''' when the height lands exactly on 170.
    ''' </summary>
    Sub Timer82_Tick(sender As Object, e As EventArgs) Handles Timer82.Tick
        playergrpcontrls2.Height += 1
        If playergrpcontrls2.Height = 170 Then
            Timer82.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Timers 83 to 88 open playergrpcontrls3 to 8 in the same way, with the same 170 stop height.
    ''' </summary>
    Sub Timer83_Tick(sender As Object, e As EventArgs) Handles Timer83.Tick
        playergrpcontrls3.Height += 1
        If playergrpcontrls3.Height = 170 Then
            Timer83.Enabled = False
        End If
    End Sub
    Sub Timer84_Tick(sender As Object, e As EventArgs) Handles Timer84.Tick
        playergrpcontrls4.Height += 1
        If playergrpcontrls4.Height = 170 Then
            Timer84.Enabled = False
        End If
    End Sub
    Sub Timer85_Tick(sender As Object, e As EventArgs) Handles Timer85.Tick
        playergrpcontrls5.Height += 1
        If playergrpcontrls5.Height = 170 Then
            Timer85.Enabled = False
        End If
    End Sub
    Sub Timer86_Tick(sender As Object, e As EventArgs) Handles Timer86.Tick
        playergrpcontrls6.Height += 1
        If playergrpcontrls6.Height = 170 Then
            Timer86.Enabled = False
        End If
    End Sub
    Sub Timer87_Tick(sender As Object, e As EventArgs) Handles Timer87.Tick
        playergrpcontrls7.Height += 1
        If playergrpcontrls7.Height = 170 Then
            Timer87.Enabled = False
        End If
    End Sub
    Sub Timer88_Tick(sender As Object, e As EventArgs) Handles Timer88.Tick
        playergrpcontrls8.Height += 1
        If playergrpcontrls8.Height = 170 Then
            Timer88.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Shrinks playergrpcontrls2 by one pixel per tick and stops at 38 or below, so a close from
    ''' the full 170 also takes 132 ticks. Because the test is inclusive, a group already under 38
    ''' loses one more pixel and the timer stops.
    ''' </summary>
    Sub Timer90_Tick(sender As Object, e As EventArgs) Handles Timer90.Tick
        playergrpcontrls2.Height -= 1
        If playergrpcontrls2.Height <= 38 Then
            Timer90.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Timers 91 to 96 close playergrpcontrls3 to 8 in the same way, with the same 38 floor.
    ''' </summary>
    Sub Timer91_Tick(sender As Object, e As EventArgs) Handles Timer91.Tick
        playergrpcontrls3.Height -= 1
        If playergrpcontrls3.Height <= 38 Then
            Timer91.Enabled = False
        End If
    End Sub
    Sub Timer92_Tick(sender As Object, e As EventArgs) Handles Timer92.Tick
        playergrpcontrls4.Height -= 1
        If playergrpcontrls4.Height <= 38 Then
            Timer92.Enabled = False
        End If
    End Sub
    Sub Timer93_Tick(sender As Object, e As EventArgs) Handles Timer93.Tick
        playergrpcontrls5.Height -= 1
        If playergrpcontrls5.Height <= 38 Then
            Timer93.Enabled = False
        End If
    End Sub
    Sub Timer94_Tick(sender As Object, e As EventArgs) Handles Timer94.Tick
        playergrpcontrls6.Height -= 1
        If playergrpcontrls6.Height <= 38 Then
            Timer94.Enabled = False
        End If
    End Sub
    Sub Timer95_Tick(sender As Object, e As EventArgs) Handles Timer95.Tick
        playergrpcontrls7.Height -= 1
        If playergrpcontrls7.Height <= 38 Then
            Timer95.Enabled = False
        End If
    End Sub
    Sub Timer96_Tick(sender As Object, e As EventArgs) Handles Timer96.Tick
        playergrpcontrls8.Height -= 1
        If playergrpcontrls8.Height <= 38 Then
            Timer96.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same collapse as plyerPcbox_Click, applied to PlayerGroup2.
    ''' </summary>
    Sub plyerPCbox2_Click(sender As Object, e As EventArgs) Handles plyerPCbox2.Click
        Try
            PlayerGroup2.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    Sub plyerPcbox3_Click(sender As Object, e As EventArgs) Handles plyerPcbox3.Click
        Try
            PlayerGroup3.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    Sub plyerPCbox4_Click(sender As Object, e As EventArgs) Handles plyerPCbox4.Click
        Try
            PlayerGroup4.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    Sub plyerPCbox5_Click(sender As Object, e As EventArgs) Handles plyerPCbox5.Click
        Try
            PlayerGroup5.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    Sub plyerPCbox6_Click(sender As Object, e As EventArgs) Handles plyerPCbox6.Click
        Try
            PlayerGroup6.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    Sub plyerPCbox7_Click(sender As Object, e As EventArgs) Handles plyerPCbox7.Click
        Try
            PlayerGroup7.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    Sub plyerPCbox8_Click(sender As Object, e As EventArgs) Handles plyerPCbox8.Click
        Try
            PlayerGroup8.Size = New Size(0, 0)
        Catch
        End Try
    End Sub
    Sub PictureBox4_Click_3(sender As Object, e As EventArgs) Handles VbsFunction.Click

    End Sub
    ''' <summary>
    ''' While PicShrGroSizeMixChk1 is checked, each tick adds the step typed in PicShrGroSizeMixInp1
    ''' to both the width and height of DjPicbox1. The step is parsed afresh every tick, so an edit
    ''' takes effect on the next tick, and text that CInt cannot convert makes the tick do nothing.
    ''' For example, a step of "5" turns a 0 by 0 box into 5 by 5.
    ''' </summary>
    Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        Try
            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrGroSizeMixInp1.Text)

                DjPicbox1.Height += num
                DjPicbox1.Width += num

                ' The limits 868 and 605 match the size PictureBox1_Click_7 gives
                ' SongFunctionPanel. When either limit is reached and FrontPicTimActAll is
                ' unchecked, the picture snaps back to 0 by 0 and grows again from there. For
                ' example, with a step of 5 starting from 0 by 0, the height reaches 605 on tick
                ' 121 and resets. While FrontPicTimActAll is checked, the picture keeps growing
                ' past the limits.
                If DjPicbox1.Height >= 605 Or DjPicbox1.Width >= 868 Then
                    If FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                        DjPicbox1.Size = New Size(0, 0)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Timers 101 to 103 repeat this for DjPicbox2 to 4, with the same checkbox, step field and
    ''' limits, so one step value drives all four pictures.
    ''' </summary>
    Sub Timer101_Tick(sender As Object, e As EventArgs) Handles Timer101.Tick
        Try
            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrGroSizeMixInp1.Text)

                DjPicbox2.Height += num
                DjPicbox2.Width += num

                If DjPicbox2.Height >= 605 Or DjPicbox2.Width >= 868 Then
                    If FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                        DjPicbox2.Size = New Size(0, 0)
                    End If
                End If

            End If
        Catch
        End Try
    End Sub
    Sub Timer102_Tick(sender As Object, e As EventArgs) Handles Timer102.Tick
        Try
            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrGroSizeMixInp1.Text)

                DjPicbox3.Height += num
                DjPicbox3.Width += num

                If DjPicbox3.Height >= 605 Or DjPicbox3.Width >= 868 Then
                    If FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                        DjPicbox3.Size = New Size(0, 0)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    Sub Timer103_Tick(sender As Object, e As EventArgs) Handles Timer103.Tick
        Try
            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrGroSizeMixInp1.Text)

                DjPicbox4.Height += num
                DjPicbox4.Width += num

                If DjPicbox4.Height >= 605 Or DjPicbox4.Width >= 868 Then
                    If FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                        DjPicbox4.Size = New Size(0, 0)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The shrinking counterpart, for DjPicbox5. Its step comes from PicShrSizeMixInp1 instead of
    ''' the growth field, but the gate is the same PicShrGroSizeMixChk1 checkbox, so the growing and
    ''' shrinking timers turn on and off together.
    ''' </summary>
    Sub Timer104_Tick(sender As Object, e As EventArgs) Handles Timer104.Tick
        Try
            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrSizeMixInp1.Text)

                DjPicbox5.Height -= num
                DjPicbox5.Width -= num

                ' The restore to 217 by 305 happens only when a side lands exactly on 0 and
                ' FrontPicTimActAll2 is unchecked. For example, with a step of 1 starting from 217
                ' by 305, the width reaches 0 after 217 ticks and the picture is restored.
                If DjPicbox5.Height = 0 Or DjPicbox5.Width = 0 Then
                    If FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                        DjPicbox5.Size = New Size(217, 305)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Timers 105 to 107 repeat this for DjPicbox6 to 8, sharing the same step field, checkbox and
    ''' restore size.
    ''' </summary>
    Sub Timer105_Tick(sender As Object, e As EventArgs) Handles Timer105.Tick
        Try
            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrSizeMixInp1.Text)

                DjPicbox6.Height -= num
                DjPicbox6.Width -= num

                If DjPicbox6.Height = 0 Or DjPicbox6.Width = 0 Then
                    If FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                        DjPicbox6.Size = New Size(217, 305)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    Sub Timer106_Tick(sender As Object, e As EventArgs) Handles Timer106.Tick
        Try
            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrSizeMixInp1.Text)

                DjPicbox7.Height -= num
                DjPicbox7.Width -= num

                If DjPicbox7.Height = 0 Or DjPicbox7.Width = 0 Then
                    If FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                        DjPicbox7.Size = New Size(217, 305)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    Sub Timer107_Tick(sender As Object, e As EventArgs) Handles Timer107.Tick
        Try

            If PicShrGroSizeMixChk1.CheckState = CheckState.Checked Then

                Dim num As Integer = CInt(PicShrSizeMixInp1.Text)

                DjPicbox8.Height -= num
                DjPicbox8.Width -= num


                If DjPicbox8.Height = 0 Or DjPicbox8.Width = 0 Then
                    If FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                        DjPicbox8.Size = New Size(217, 305)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The panel is made visible before the saved mail settings are loaded. A saved password that
    ''' does not unprotect is put in the box as it is stored. If another setting fails to load, the
    ''' fields after it stay unfilled and Timer98 is not started.
    ''' </summary>
    Sub PictureBox1_Click_7(sender As Object, e As EventArgs) Handles SongFunctionAccessMnu.Click
        ' Places SongFunctionPanel at x 0, y 25 with a size of 868 by 605 before any setting is
        ' read, so the panel is already shown even if loading fails.
        Try
            SongFunctionPanel.Size = New Size(868, 605)
            SongFunctionPanel.Location = New Point(0, 25)
            SongFunctionPanel.Visible = True
            txtFrom.Text = My.Settings.CemailSaver
            Try
                ' The stored value is decoded from Base64, unprotected with Windows DPAPI for the
                ' current user with no extra entropy, and then read as UTF-8. Data protected under
                ' a different Windows account cannot be unprotected here and falls through to the
                ' Catch.
                txtPassword.Text = System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(My.Settings.CpassWsaver), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
            Catch
                ' Empty, or saved as plain text by an earlier version: used as it is.
                txtPassword.Text = My.Settings.CpassWsaver
            End Try
            ' The server and port settings are copied as stored strings; puerto receives the port
            ' text without any parsing or range check.
            txtServer.Text = My.Settings.CsmtpSaver
            puerto.Text = My.Settings.CportSaver
            Timer98.Start()
        Catch
        End Try
    End Sub
End Class

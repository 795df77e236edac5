' Event handlers on the player form that copy option text into action boxes, run a sliding text
' banner and a picture mode on the Screener form, hide groups of controls, and clear the checked
' picture and text lists. ExternalTextSlideChk starts and stops Timer304, and each tick of that
' timer rereads the speed, timing and banner text from this form, so the check box and the tick
' handler share banner state through Screener.scrnMovText. The three erase buttons follow one
' pattern per list: a ticked box selects the list, entries are removed from the end backward, the
' count label is rewritten, and the box is unticked. Every handler runs its work inside Try with
' an empty Catch, so an error ends that handler silently at the failing step. Counts and settings
' move between Integer and text by implicit conversion.
Option Compare Text

Imports System.Drawing.Point
Imports System.Linq
Imports System.windows.forms

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every TextChanged, typed or set in code; each of the eight handlers below ticks the
    ''' same CodePlay1 box before copying its own input into the matching ActionCode box.
    ''' </summary>
    Public Sub TAtextOptInput1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput1.TextChanged
        Try
            ' Setting CheckState to a value it already holds raises no change event, so repeated
            ' keystrokes only re-copy the text.
            CodePlay1.CheckState = CheckState.Checked
            ' The whole current text is copied rather than the change, so ActionCode1 equals the
            ' input after each event.
            ActionCode1.Text = TAtextOptInput1.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pairs input 2 with ActionCode2; the box it ticks is still CodePlay1.
    ''' </summary>
    Public Sub TAtextOptInput2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput2.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            ActionCode2.Text = TAtextOptInput2.Text
        Catch ex As Exception
        End Try
    End Sub

    Public Sub TAtextOptInput3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput3.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            ActionCode3.Text = TAtextOptInput3.Text
        Catch ex As Exception
        End Try
    End Sub

    Public Sub TAtextOptInput4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput4.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            ActionCode4.Text = TAtextOptInput4.Text
        Catch ex As Exception
        End Try
    End Sub

    Public Sub TAtextOptInput5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput5.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            ActionCode5.Text = TAtextOptInput5.Text
        Catch ex As Exception
        End Try
    End Sub

    Public Sub TAtextOptInput6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput6.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            ActionCode6.Text = TAtextOptInput6.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pairs input 7 with ActionCode7, again through CodePlay1.
    ''' </summary>
    Public Sub TAtextOptInput7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput7.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            ActionCode7.Text = TAtextOptInput7.Text
        Catch ex As Exception
        End Try
    End Sub

    Public Sub TAtextOptInput8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAtextOptInput8.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            ActionCode8.Text = TAtextOptInput8.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only switches the banner on or off; the label is moved solely by Timer304_Tick, which this
    ''' handler starts and stops.
    ''' </summary>
    Public Sub ExternalTextSlideChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternalTextSlideChk.CheckedChanged
        Try
            If ExternalTextSlideChk.CheckState = Windows.Forms.CheckState.Checked Then
                If Screener.Visible = False Then
                    Screener.Show()
                End If
                ' Copied once here so the label is not blank before the first tick, which copies
                ' the text again.
                Screener.scrnMovText.Text = ExternalTextPopOut.Text
                Screener.scrnMovText.Visible = True
                ' Start on a timer that is already running leaves it running, so ticking the box
                ' again does not add a second stream of ticks.
                Timer304.Start()
            Else
                ' Reached for Unchecked and also for Indeterminate, which is forced back to
                ' Unchecked so the box matches the stopped timer.
                ExternalTextSlideChk.CheckState = Windows.Forms.CheckState.Unchecked
                Screener.scrnMovText.Visible = False
                ' Stopping leaves the label where it was, so a later start resumes sliding from
                ' that position.
                Timer304.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves the banner one step per tick. Both settings are read from their text boxes on every
    ''' tick, so edits take effect at once. Speed text that cannot convert to Integer throws, and
    ''' the catch skips that tick with the banner unmoved; timing text that cannot convert, or 0,
    ''' leaves the interval as it was.
    ''' </summary>
    Public Sub Timer304_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer304.Tick
        ' With speed text 3 and timing text 5, the label moves 3 pixels every 50 ms.
        Dim ScrollSpeed As Integer
        Dim XInterval As Integer
        Try
            ' Read first and outside the inner Try, so a bad speed value aborts the whole tick,
            ' including the interval update below.
            ScrollSpeed = ExtTextScrollWTime.Text
            Try
                XInterval = ExtTextScrollingTime.Text
                ' Interval is the timing value times 10 ms, so 25 gives 250 ms. A negative value
                ' is refused by Timer.Interval just as 0 is, and a product past Integer range
                ' overflows; the inner catch swallows both and keeps the old interval.
                Timer304.Interval = XInterval * 10
            Catch
            End Try
            ' A positive speed moves the label left by the full amount on each tick.
            Screener.scrnMovText.Left -= ScrollSpeed
            ' The wrap test uses this form's width, not Screener's: with Me.Width 800, a label at
            ' -798 and speed 3 reaches -801, passes the test and jumps to 800 on the same tick.
            If Screener.scrnMovText.Left <= -Me.Width Then
                Screener.scrnMovText.Left = Me.Width
            End If
            ' Copied on every tick so edits to ExternalTextPopOut reach the moving label without
            ' restarting the slide.
            Screener.scrnMovText.Text = ExternalTextPopOut.Text
            ' Refresh repaints at once instead of waiting for the message queue, so each step is
            ' drawn even at short intervals.
            Screener.scrnMovText.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Carries no Handles clause, so a click reaches it only through an AddHandler binding.
    ''' </summary>
    Public Sub flshEliminatebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ' Remove works by value and deletes the first item equal to the selection, so with
            ' duplicate entries an earlier copy can go instead of the highlighted one.
            FlashListBox.Items.Remove(FlashListBox.SelectedItem)
            ' The Integer count is turned into label text by implicit conversion.
            FlsQty.Text = FlashListBox.Items.Count

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' After Show the second test is also true, so both paths end with Screener shown and
    ''' PlayerPanel visible; the first If only adds the Show call.
    ''' </summary>
    Public Sub ViewExtPlayerContr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtPlayerContr.Click
        Try
            If Screener.Visible = False Then
                Screener.Show()
                Screener.PlayerPanel.Visible = True
            End If
            If Screener.Visible = True Then
                Screener.PlayerPanel.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts Screener into picture mode: the media player is undocked and hidden, ScreenPic fills
    ''' the client area, and the border becomes sizable so the window can be resized.
    ''' </summary>
    Public Sub AccessOutSideMon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccessOutSideMon.Click
        Try
            ' Called unconditionally; on a form that is already visible it changes nothing.
            Screener.Show()
            Screener.FormBorderStyle = FormBorderStyle.Sizable
            Screener.ScreenPic.Visible = True
            Screener.MainCmMediaPlayer.Dock = DockStyle.None
            Screener.ScreenPic.Dock = DockStyle.Fill
            ' Hidden rather than disposed, so reversing Visible and Dock brings the player back.
            Screener.MainCmMediaPlayer.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Bound to CloseExternScreen.Click although the method name says otherwise; closing a form
    ''' that was opened with Show also disposes it.
    ''' </summary>
    Public Sub ResetTopControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseExternScreen.Click
        Try
            Screener.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides the menu, panel and view controls listed below one by one; nothing in this handler
    ''' shows them again, and since all share one Try, an exception on one line would leave the
    ''' later ones visible.
    ''' </summary>
    Public Sub HideAllControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideAllControls.Click
        Try
            PicContrlsIcon.Visible = False
            ViewAllFrontPictures.Visible = False
            PicWebPanel.Visible = False
            Functions.Visible = False
            tracksInf.Visible = False
            OpenMixingIcon.Visible = False
            SongFunctionAccessMnu.Visible = False
            AccessLocationSrc.Visible = False
            LoadAllWebPages.Visible = False
            ViewPlayNamesPnl.Visible = False
            MovingIcons.Visible = False
            PlayNamePanelAccess.Visible = False
            StopIconMoving.Visible = False
            CloseCollageM.Visible = False
            IconProfSelect.Visible = False
            IconSimpSelect.Visible = False
            cmChangeSz.Visible = False
            cmChangeSz2.Visible = False
            oneplayerview.Visible = False
            twoplayerview.Visible = False
            eightplayerview.Visible = False
            playbview1.Visible = False
            playbview2.Visible = False
            playbview3.Visible = False
            playbview4.Visible = False
            playbview5.Visible = False
            playbview6.Visible = False
            playbview7.Visible = False
            playbview8.Visible = False
            PicturesMainSel.Visible = False
            ConfigMainSel.Visible = False
            PlayersMainSel.Visible = False
            MiscMainSel.Visible = False
            HelpMainSel.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Enter fires when focus moves into the group or any control inside it, so the group hides
    ''' itself as soon as focus reaches it.
    ''' </summary>
    Public Sub GlobalFGroup_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GlobalFGroup.Enter
        Try
            GlobalFGroup.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Bound to ConfigOff.Click despite the Label50 name; it does the same as the hover handler
    ''' below.
    ''' </summary>
    Public Sub Label50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigOff.Click
        Try
            GlobalFGroup.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' MouseHover fires once the pointer rests over ConfigOff for the hover delay, so the group
    ''' hides without any click.
    ''' </summary>
    Public Sub Label50_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigOff.MouseHover
        Try
            GlobalFGroup.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each of the eight blocks runs only when its PicChngeSel box is ticked, so one click clears
    ''' every picture list that is ticked at that moment and leaves the others untouched.
    ''' </summary>
    Public Sub EraseAllPicBxs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraseAllPicBxs.Click
        Try
            ' All blocks share one Try: if a list throws, for example on an item whose ToString
            ' returns Nothing, later blocks are skipped and that list's box stays ticked because
            ' its untick step is never reached.
            If PicChngeSel1.CheckState = CheckState.Checked Then

                ' Block-scoped, so each list gets its own copy and the blocks keep no shared
                ' search state.
                Dim SearchString As String = ""
                ' Walks from the last index down to 0 because RemoveAt shifts later items down:
                ' going forward over A, B, C, removing A at 0 moves B to 0 and the next step, at
                ' 1, would skip it. An empty list gives the range -1 to 0 with Step -1, so the
                ' body never runs.
                For I As Integer = PictureListBox1.Items.Count - 1 To 0 Step -1
                    ' Empty and whitespace-only entries are removed by this first test before the
                    ' search is tried.
                    If PictureListBox1.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox1.Items.RemoveAt(I)
                    ElseIf PictureListBox1.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox1.Items.RemoveAt(I)
                    End If
                Next

                ' Set after the loop, so the label shows how many entries remain.
                PiclistboxLbQty1.Text = PictureListBox1.Items.Count
                ' Unticking here means the next click skips this list unless its box is ticked
                ' again.
                PicChngeSel1.CheckState = CheckState.Unchecked

            End If

            ' Same steps for list 2, with its own count label and box.
            If PicChngeSel2.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox2.Items.Count - 1 To 0 Step -1
                    If PictureListBox2.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox2.Items.RemoveAt(I)
                    ElseIf PictureListBox2.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox2.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty2.Text = PictureListBox2.Items.Count
                PicChngeSel2.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel3.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox3.Items.Count - 1 To 0 Step -1
                    If PictureListBox3.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox3.Items.RemoveAt(I)
                    ElseIf PictureListBox3.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox3.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty3.Text = PictureListBox3.Items.Count
                PicChngeSel3.CheckState = CheckState.Unchecked

            End If

            ' Same steps for list 4; blocks run in order 1 to 8, so the lists before it are
            ' already cleared if it fails.
            If PicChngeSel4.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox4.Items.Count - 1 To 0 Step -1
                    If PictureListBox4.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox4.Items.RemoveAt(I)
                    ElseIf PictureListBox4.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox4.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty4.Text = PictureListBox4.Items.Count
                PicChngeSel4.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel5.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox5.Items.Count - 1 To 0 Step -1
                    If PictureListBox5.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox5.Items.RemoveAt(I)
                    ElseIf PictureListBox5.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox5.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty5.Text = PictureListBox5.Items.Count
                PicChngeSel5.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel6.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox6.Items.Count - 1 To 0 Step -1
                    If PictureListBox6.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox6.Items.RemoveAt(I)
                    ElseIf PictureListBox6.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox6.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty6.Text = PictureListBox6.Items.Count
                PicChngeSel6.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel7.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox7.Items.Count - 1 To 0 Step -1
                    If PictureListBox7.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox7.Items.RemoveAt(I)
                    ElseIf PictureListBox7.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox7.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty7.Text = PictureListBox7.Items.Count
                PicChngeSel7.CheckState = CheckState.Unchecked

            End If

            ' List 8 is the last one this button covers; lists 9 to 16 belong to EraseAllPicBxs2.
            If PicChngeSel8.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox8.Items.Count - 1 To 0 Step -1
                    If PictureListBox8.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox8.Items.RemoveAt(I)
                    ElseIf PictureListBox8.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox8.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty8.Text = PictureListBox8.Items.Count
                PicChngeSel8.CheckState = CheckState.Unchecked

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same procedure as EraseAllPicBxs for lists 9 to 16 with boxes PicChngeSel9 to PicChngeSel16;
    ''' neither button touches the other's lists.
    ''' </summary>
    Public Sub EraseAllPicBxs2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraseAllPicBxs2.Click
        Try
            If PicChngeSel9.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                ' Reverse walk again, so no item is skipped when a later one slides into a freed
                ' index.
                For I As Integer = PictureListBox9.Items.Count - 1 To 0 Step -1
                    If PictureListBox9.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox9.Items.RemoveAt(I)
                    ElseIf PictureListBox9.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox9.Items.RemoveAt(I)
                    End If
                Next

                ' Each list has its own count label; only PiclistboxLbQty9 changes here.
                PiclistboxLbQty9.Text = PictureListBox9.Items.Count
                PicChngeSel9.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel10.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox10.Items.Count - 1 To 0 Step -1
                    If PictureListBox10.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox10.Items.RemoveAt(I)
                    ElseIf PictureListBox10.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox10.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty10.Text = PictureListBox10.Items.Count
                PicChngeSel10.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel11.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox11.Items.Count - 1 To 0 Step -1
                    If PictureListBox11.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox11.Items.RemoveAt(I)
                    ElseIf PictureListBox11.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox11.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty11.Text = PictureListBox11.Items.Count
                PicChngeSel11.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel12.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox12.Items.Count - 1 To 0 Step -1
                    If PictureListBox12.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox12.Items.RemoveAt(I)
                    ElseIf PictureListBox12.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox12.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty12.Text = PictureListBox12.Items.Count
                PicChngeSel12.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel13.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox13.Items.Count - 1 To 0 Step -1
                    If PictureListBox13.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox13.Items.RemoveAt(I)
                    ElseIf PictureListBox13.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox13.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty13.Text = PictureListBox13.Items.Count
                PicChngeSel13.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel14.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox14.Items.Count - 1 To 0 Step -1
                    If PictureListBox14.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox14.Items.RemoveAt(I)
                    ElseIf PictureListBox14.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox14.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty14.Text = PictureListBox14.Items.Count
                PicChngeSel14.CheckState = CheckState.Unchecked

            End If

            If PicChngeSel15.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox15.Items.Count - 1 To 0 Step -1
                    If PictureListBox15.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox15.Items.RemoveAt(I)
                    ElseIf PictureListBox15.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox15.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty15.Text = PictureListBox15.Items.Count
                PicChngeSel15.CheckState = CheckState.Unchecked

            End If

            ' Last block here; the Try still wraps all eight, so an error in list 16 leaves only
            ' its box ticked, with the earlier ticked lists already cleared and unticked.
            If PicChngeSel16.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = PictureListBox16.Items.Count - 1 To 0 Step -1
                    If PictureListBox16.Items(I).ToString.Trim.Length = 0 Then
                        PictureListBox16.Items.RemoveAt(I)
                    ElseIf PictureListBox16.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        PictureListBox16.Items.RemoveAt(I)
                    End If
                Next

                PiclistboxLbQty16.Text = PictureListBox16.Items.Count
                PicChngeSel16.CheckState = CheckState.Unchecked

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for text lists 1 to 8.
    ''' </summary>
    Public Sub EraseAllTexts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraseAllTexts.Click
        ' One Try again wraps all eight text blocks, so a failure in one list stops the rest for
        ' this click.
        Try
            ' Selection comes from the TextSelectBox boxes and counts go to the TextQtyBox labels;
            ' no picture control is touched.
            If TextSelectBox1.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                ' Iterates in reverse for the same index-shift reason as the picture lists.
                For I As Integer = TextListBox1.Items.Count - 1 To 0 Step -1
                    If TextListBox1.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox1.Items.RemoveAt(I)
                    ElseIf TextListBox1.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox1.Items.RemoveAt(I)
                    End If
                Next

                ' The count is written only after removal, so it reflects what is left.
                TextQtyBox1.Text = TextListBox1.Items.Count
                TextSelectBox1.CheckState = CheckState.Unchecked

            End If

            If TextSelectBox2.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = TextListBox2.Items.Count - 1 To 0 Step -1
                    If TextListBox2.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox2.Items.RemoveAt(I)
                    ElseIf TextListBox2.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox2.Items.RemoveAt(I)
                    End If
                Next

                TextQtyBox2.Text = TextListBox2.Items.Count
                TextSelectBox2.CheckState = CheckState.Unchecked

            End If

            If TextSelectBox3.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = TextListBox3.Items.Count - 1 To 0 Step -1
                    If TextListBox3.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox3.Items.RemoveAt(I)
                    ElseIf TextListBox3.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox3.Items.RemoveAt(I)
                    End If
                Next

                TextQtyBox3.Text = TextListBox3.Items.Count
                TextSelectBox3.CheckState = CheckState.Unchecked

            End If

            If TextSelectBox4.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = TextListBox4.Items.Count - 1 To 0 Step -1
                    If TextListBox4.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox4.Items.RemoveAt(I)
                    ElseIf TextListBox4.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox4.Items.RemoveAt(I)
                    End If
                Next

                TextQtyBox4.Text = TextListBox4.Items.Count
                TextSelectBox4.CheckState = CheckState.Unchecked

            End If

            If TextSelectBox5.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = TextListBox5.Items.Count - 1 To 0 Step -1
                    If TextListBox5.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox5.Items.RemoveAt(I)
                    ElseIf TextListBox5.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox5.Items.RemoveAt(I)
                    End If
                Next

                TextQtyBox5.Text = TextListBox5.Items.Count
                TextSelectBox5.CheckState = CheckState.Unchecked

            End If

            If TextSelectBox6.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = TextListBox6.Items.Count - 1 To 0 Step -1
                    If TextListBox6.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox6.Items.RemoveAt(I)
                    ElseIf TextListBox6.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox6.Items.RemoveAt(I)
                    End If
                Next

                TextQtyBox6.Text = TextListBox6.Items.Count
                TextSelectBox6.CheckState = CheckState.Unchecked

            End If

            If TextSelectBox7.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = TextListBox7.Items.Count - 1 To 0 Step -1
                    If TextListBox7.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox7.Items.RemoveAt(I)
                    ElseIf TextListBox7.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox7.Items.RemoveAt(I)
                    End If
                Next

                TextQtyBox7.Text = TextListBox7.Items.Count
                TextSelectBox7.CheckState = CheckState.Unchecked

            End If

            If TextSelectBox8.CheckState = CheckState.Checked Then

                Dim SearchString As String = ""
                For I As Integer = TextListBox8.Items.Count - 1 To 0 Step -1
                    ' Final text list; it is reached only if the blocks for lists 1 to 7 raised no
                    ' exception.
                    If TextListBox8.Items(I).ToString.Trim.Length = 0 Then
                        TextListBox8.Items.RemoveAt(I)
                    ElseIf TextListBox8.Items(I).ToString.IndexOf(SearchString) <> -1 Then
                        TextListBox8.Items.RemoveAt(I)
                    End If
                Next

                TextQtyBox8.Text = TextListBox8.Items.Count
                ' Reset last, so if this block throws the box stays ticked and another click
                ' repeats the same list.
                TextSelectBox8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
        End Try
    End Sub


End Class

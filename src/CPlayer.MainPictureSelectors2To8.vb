' Event handlers for the picture-list, slideshow and saved-page controls of the CPlayer form. The
' add handlers for lists 7 and 8 share OpenFileDialog1: they append the chosen paths and show the
' selected entry in the matching picture box. The remove handlers for lists 1 to 8 drop the
' highlighted row, and both kinds update a label that the code keeps equal to the list's item
' count. Timer196 steps through BackGPictureListbox or jumps to a random row. It relies on a Catch
' that wraps back to row 0 and recounts the list. The checkbox handlers for slots 2 to 8 each
' start or stop four timers, and the web save buttons store page text in My.Settings.
Option Compare Text

Imports System.IO

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends every file picked in the dialog to PictureListBox7 and loads the selected entry into
    ''' DjPicbox7; any exception ends the handler silently.
    ''' </summary>
    Public Sub PicSeladd7_Click(sender As Object, e As EventArgs) Handles PicSeladd7.Click

        Try
            ' These properties are set on every call because OpenFileDialog1 is shared with the
            ' list 8 handler, and Reset on cancel returns them to their defaults.
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True


            ' Only Cancel aborts; any other result goes on to read FileNames.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ' Reset clears the title, filter, multiselect flag and the previous selection, so
                ' the next caller starts from defaults.
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            ' FileNames keeps the dialog's order. There is no duplicate check, so picking a file
            ' already in the list adds a second row.
            For Each sFileName In OpenFileDialog1.FileNames

                PictureListBox7.Items.Add(sFileName)
            Next


            ' The quoted "-1" and "0" are converted to numbers, so this is an integer test and
            ' assignment. The first add selects row 0; later adds keep the user's current row and
            ' reload that picture.
            If PictureListBox7.SelectedIndex = "-1" Then
                PictureListBox7.SelectedIndex = "0"
            Else
            End If
            ' The Integer count is converted to text for the label that the remove handlers also
            ' refresh.
            PiclistboxLbQty7.Text = PictureListBox7.Items.Count
            ' A file that is not a readable image throws here and the error is swallowed. Its path
            ' stays in the list, and the count above already includes it. Image.FromFile keeps the
            ' file locked while the image is in use. The replaced picture is released, unless it is
            ' the box's own loading or error picture, which the box shows again on its next
            ' ImageLocation.
            Dim oldImage7 As Image = DjPicbox7.Image
            DjPicbox7.Image = (Image.FromFile(PictureListBox7.SelectedItem))
            If oldImage7 IsNot Nothing AndAlso oldImage7 IsNot DjPicbox7.InitialImage AndAlso oldImage7 IsNot DjPicbox7.ErrorImage Then oldImage7.Dispose()

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the list 7 handler, for PictureListBox8, PiclistboxLbQty8 and DjPicbox8, using
    ''' the same shared dialog.
    ''' </summary>
    Public Sub PicSeladd8_Click(sender As Object, e As EventArgs) Handles PicSeladd8.Click

        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True


            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()
                Exit Sub
            End If

            For Each sFileName In OpenFileDialog1.FileNames

                PictureListBox8.Items.Add(sFileName)
            Next


            If PictureListBox8.SelectedIndex = "-1" Then
                PictureListBox8.SelectedIndex = "0"
            Else
            End If
            PiclistboxLbQty8.Text = PictureListBox8.Items.Count
            Dim oldImage8 As Image = DjPicbox8.Image
            ' The old image is captured before the load and disposed after it. If FromFile throws,
            ' the assignment and the Dispose are both skipped, so the previous picture stays on
            ' screen.
            DjPicbox8.Image = (Image.FromFile(PictureListBox8.SelectedItem))
            If oldImage8 IsNot Nothing AndAlso oldImage8 IsNot DjPicbox8.InitialImage AndAlso oldImage8 IsNot DjPicbox8.ErrorImage Then oldImage8.Dispose()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Removes the highlighted row of PictureListBox1. The picture box is not touched, so a picture
    ''' that is showing stays visible after its path is removed.
    ''' </summary>
    Public Sub PicSelSubtr1_Click(sender As Object, e As EventArgs) Handles PicSelSubtr1.Click
        Try

            ' RemoveAt drops the highlighted row itself, even when the same file was added twice.
            If PictureListBox1.SelectedIndex >= 0 Then PictureListBox1.Items.RemoveAt(PictureListBox1.SelectedIndex)
            ' Runs even when nothing was selected, so the label is resynchronised with the list on
            ' every click.
            PiclistboxLbQty1.Text = PictureListBox1.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists 2 to 8 repeat the same guard-remove-recount steps, each with its own list box and
    ''' count label.
    ''' </summary>
    Public Sub PicSelSubtr2_Click(sender As Object, e As EventArgs) Handles PicSelSubtr2.Click
        Try

            If PictureListBox2.SelectedIndex >= 0 Then PictureListBox2.Items.RemoveAt(PictureListBox2.SelectedIndex)
            PiclistboxLbQty2.Text = PictureListBox2.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    Public Sub PicSelSubtr3_Click(sender As Object, e As EventArgs) Handles PicSelSubtr3.Click
        Try

            If PictureListBox3.SelectedIndex >= 0 Then PictureListBox3.Items.RemoveAt(PictureListBox3.SelectedIndex)
            PiclistboxLbQty3.Text = PictureListBox3.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    Public Sub PicSelSubtr4_Click(sender As Object, e As EventArgs) Handles PicSelSubtr4.Click
        Try

            If PictureListBox4.SelectedIndex >= 0 Then PictureListBox4.Items.RemoveAt(PictureListBox4.SelectedIndex)
            PiclistboxLbQty4.Text = PictureListBox4.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    Public Sub PicSelSubtr5_Click(sender As Object, e As EventArgs) Handles PicSelSubtr5.Click
        Try

            If PictureListBox5.SelectedIndex >= 0 Then PictureListBox5.Items.RemoveAt(PictureListBox5.SelectedIndex)
            PiclistboxLbQty5.Text = PictureListBox5.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    Public Sub PicSelSubtr6_Click(sender As Object, e As EventArgs) Handles PicSelSubtr6.Click
        Try

            If PictureListBox6.SelectedIndex >= 0 Then PictureListBox6.Items.RemoveAt(PictureListBox6.SelectedIndex)
            PiclistboxLbQty6.Text = PictureListBox6.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    Public Sub PicSelSubtr7_Click(sender As Object, e As EventArgs) Handles PicSelSubtr7.Click
        Try

            If PictureListBox7.SelectedIndex >= 0 Then PictureListBox7.Items.RemoveAt(PictureListBox7.SelectedIndex)
            PiclistboxLbQty7.Text = PictureListBox7.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    Public Sub PicSelSubtr8_Click(sender As Object, e As EventArgs) Handles PicSelSubtr8.Click
        Try

            If PictureListBox8.SelectedIndex >= 0 Then PictureListBox8.Items.RemoveAt(PictureListBox8.SelectedIndex)
            PiclistboxLbQty8.Text = PictureListBox8.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies lsidetextInp into the window title, but only while StartUpTChk is checked. Otherwise
    ''' the click does nothing.
    ''' </summary>
    Public Sub maintxtgo_Click(sender As Object, e As EventArgs) Handles maintxtgo.Click
        Try

            If StartUpTChk.CheckState = Windows.Forms.CheckState.Checked Then

                Me.Text = lsidetextInp.Text

            Else
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs after the user confirms a name in SaveFileDialog19. It writes each BackGPictureListbox
    ''' item as one line of text, in list order.
    ''' </summary>
    Public Sub SaveFileDialog19_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog19.FileOk
        Try

            Dim mysubtitlesarchive As StreamWriter
            ' The writer overwrites any existing file. If opening fails, the inner Try is never
            ' entered, so the Finally never sees an unassigned writer, and the outer Catch reports
            ' the error.
            mysubtitlesarchive = New StreamWriter(SaveFileDialog19.FileName)
            Try
                For i = 0 To BackGPictureListbox.Items.Count - 1
                    mysubtitlesarchive.WriteLine(BackGPictureListbox.Items.Item(i))
                Next
            Finally
                ' The Finally releases the file handle even when a write throws partway, leaving
                ' the lines written so far.
                mysubtitlesarchive.Close()
                mysubtitlesarchive.Dispose()
            End Try
            ' Reached only when every line was written. Any failure shows its error instead.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch ex As Exception
            ' The exception text is appended, so the user sees why the file could not be written.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, vbCritical, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Each tick moves the BackGPictureListbox selection, sequentially or at random, and re-reads
    ''' the interval from MainPicTimmingTxt on every tick.
    ''' </summary>
    Public Sub Timer196_Tick(sender As Object, e As EventArgs) Handles Timer196.Tick
        Try

            ' Sequential mode advances one row. On the last row, setting SelectedIndex to Count
            ' throws; for example, with 5 items, row 4 becomes 5, and the Catch below restarts at
            ' row 0.
            If MainPicTimmingSel.CheckState = Windows.Forms.CheckState.Checked Then
                ' The box holds seconds, so "6" gives 6000 ms. Text that is not a number keeps the
                ' last interval; a value of zero or less throws here and lands in the wrap-around
                ' Catch.
                If IsNumeric(MainPicTimmingTxt.Text) Then Timer196.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                ' If both modes are checked, this step runs and the random block below then
                ' overrides it in the same tick.
                BackGPictureListbox.SelectedIndex = BackGPictureListbox.SelectedIndex + 1
            Else
            End If
            ' Random mode chooses any row, including the current one, so the same picture can be
            ' shown twice in a row.
            If MainPicRandomChk.CheckState = Windows.Forms.CheckState.Checked Then
                If IsNumeric(MainPicTimmingTxt.Text) Then Timer196.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                Dim randomnumber As Integer
                Dim objrandomnumber As System.Random
                ' The seed comes from a fresh GUID hash, so Random objects created on ticks close
                ' together still differ.
                objrandomnumber = New System.Random(Guid.NewGuid().GetHashCode())
                ' The upper bound is exclusive and comes from the count label's text: "5" yields 0
                ' to 4. Non-numeric label text, or a count larger than the list, throws here, and
                ' the Catch then recounts.
                randomnumber = objrandomnumber.Next(0, BAckGMainPicLbQty.Text)
                BackGPictureListbox.SelectedIndex = randomnumber
            Else
            End If
        Catch
            ' Recovery path for a wrap past the end, a bad random bound or a bad interval. Errors
            ' raised here are swallowed.
            Try

                ' On an empty list this assignment throws, so the recount and the Timer365 start
                ' below are skipped.
                BackGPictureListbox.SelectedIndex = "0"
                ' Refreshes the label so the next random bound matches the real item count.
                BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count
                ' Random mode is left on as it is; otherwise sequential mode is switched on, so
                ' after a recovery one of the two modes is always checked.
                If MainPicRandomChk.CheckState = Windows.Forms.CheckState.Checked Then
                    MainPicRandomChk.CheckState = Windows.Forms.CheckState.Checked
                Else
                    MainPicTimmingSel.CheckState = Windows.Forms.CheckState.Checked
                End If
                ' Timer365 is started on every successful recovery, whichever mode is active.
                Timer365.Start()

            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Slot 2 fills in a default of 6 seconds when its time box is empty, then resyncs its four
    ''' timers. Slots 3 to 8 use 7 to 12 seconds and timers numbered one higher per slot.
    ''' </summary>
    Public Sub PicChngeSel2_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel2.CheckedChanged
        Try

            ' Only an empty box gets the default. Whitespace or non-numeric text is kept as it is.
            If PicListTime2.Text = "" Then
                PicListTime2.Text = "6"
                If PicChngeSel2.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer189.Start()
                Else
                    Timer189.Stop()
                End If
                ' The scrolling, shrink and grow timers follow the three shared checkboxes, not
                ' PicChngeSel2. They can run while this slot is unchecked, and toggling any slot
                ' resyncs that slot's set.
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer238.Start()
                Else
                    Timer238.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer254.Start()
                Else
                    Timer254.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer270.Start()
                Else
                    Timer270.Stop()
                End If

            Else
                ' Same four timer updates as the branch above. The branches differ only in whether
                ' the default time is written.
                If PicChngeSel2.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer189.Start()
                Else
                    Timer189.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer238.Start()
                Else
                    Timer238.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer254.Start()
                Else
                    Timer254.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer270.Start()
                Else
                    Timer270.Stop()
                End If
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Unlike the other slots, this one handles CheckStateChanged. In a three-state box it also
    ''' runs on a change to Indeterminate, which is not Checked and so stops Timer190.
    ''' </summary>
    Public Sub PicChngeSel3_CheckStateChanged(sender As Object, e As EventArgs) Handles PicChngeSel3.CheckStateChanged
        Try

            If PicListTime3.Text = "" Then
                PicListTime3.Text = "7"

                If PicChngeSel3.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer190.Start()
                Else
                    Timer190.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer239.Start()
                Else
                    Timer239.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer255.Start()
                Else
                    Timer255.Stop()
                End If

                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer271.Start()
                Else
                    Timer271.Stop()
                End If

            Else
                If PicChngeSel3.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer190.Start()
                Else
                    Timer190.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer239.Start()
                Else
                    Timer239.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer255.Start()
                Else
                    Timer255.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer271.Start()
                Else
                    Timer271.Stop()
                End If
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Slot 4: default of 8 seconds, with Timer191, Timer240, Timer256 and Timer272.
    ''' </summary>
    Public Sub PicChngeSel4_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel4.CheckedChanged
        Try

            If PicListTime4.Text = "" Then
                PicListTime4.Text = "8"
                If PicChngeSel4.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer191.Start()
                Else
                    Timer191.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer240.Start()
                Else
                    Timer240.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer256.Start()
                Else
                    Timer256.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer272.Start()
                Else
                    Timer272.Stop()
                End If

            Else
                If PicChngeSel4.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer191.Start()
                Else
                    Timer191.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer240.Start()
                Else
                    Timer240.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer256.Start()
                Else
                    Timer256.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer272.Start()
                Else
                    Timer272.Stop()
                End If
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Slot 5: default of 9 seconds, with Timer192, Timer241, Timer257 and Timer273.
    ''' </summary>
    Public Sub PicChngeSel5_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel5.CheckedChanged
        Try

            If PicListTime5.Text = "" Then
                PicListTime5.Text = "9"
                If PicChngeSel5.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer192.Start()
                Else
                    Timer192.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer241.Start()
                Else
                    Timer241.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer257.Start()
                Else
                    Timer257.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer273.Start()
                Else
                    Timer273.Stop()
                End If

            Else
                If PicChngeSel5.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer192.Start()
                Else
                    Timer192.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer241.Start()
                Else
                    Timer241.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer257.Start()
                Else
                    Timer257.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer273.Start()
                Else
                    Timer273.Stop()
                End If
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Slot 6: default of 10 seconds, with Timer193, Timer242, Timer258 and Timer274.
    ''' </summary>
    Public Sub PicChngeSel6_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel6.CheckedChanged
        Try

            If PicListTime6.Text = "" Then
                PicListTime6.Text = "10"
                If PicChngeSel6.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer193.Start()
                Else
                    Timer193.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer242.Start()
                Else
                    Timer242.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer258.Start()
                Else
                    Timer258.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer274.Start()
                Else
                    Timer274.Stop()
                End If

            Else
                If PicChngeSel6.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer193.Start()
                Else
                    Timer193.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer242.Start()
                Else
                    Timer242.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer258.Start()
                Else
                    Timer258.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer274.Start()
                Else
                    Timer274.Stop()
                End If
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Slot 7: default of 11 seconds, with Timer194, Timer243, Timer259 and Timer275.
    ''' </summary>
    Public Sub PicChngeSel7_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel7.CheckedChanged
        Try

            If PicListTime7.Text = "" Then
                PicListTime7.Text = "11"
                If PicChngeSel7.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer194.Start()
                Else
                    Timer194.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer243.Start()
                Else
                    Timer243.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer259.Start()
                Else
                    Timer259.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer275.Start()
                Else
                    Timer275.Stop()
                End If

            Else
                If PicChngeSel7.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer194.Start()
                Else
                    Timer194.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer243.Start()
                Else
                    Timer243.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer259.Start()
                Else
                    Timer259.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer275.Start()
                Else
                    Timer275.Stop()
                End If
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Slot 8: default of 12 seconds, with Timer195, Timer244, Timer260 and Timer276.
    ''' </summary>
    Public Sub PicChngeSel8_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel8.CheckedChanged
        Try

            If PicListTime8.Text = "" Then
                PicListTime8.Text = "12"
                If PicChngeSel8.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer195.Start()
                Else
                    Timer195.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer244.Start()
                Else
                    Timer244.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer260.Start()
                Else
                    Timer260.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer276.Start()
                Else
                    Timer276.Stop()
                End If

            Else
                If PicChngeSel8.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer195.Start()
                Else
                    Timer195.Stop()
                End If
                If FotoScrollingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer244.Start()
                Else
                    Timer244.Stop()
                End If
                If PicShrinkSizeChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer260.Start()
                Else
                    Timer260.Stop()
                End If
                If PictureGroSizingChk1.CheckState = Windows.Forms.CheckState.Checked Then
                    Timer276.Start()
                Else
                    Timer276.Stop()
                End If
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Stores the text of page box 1 in the webdjbrow1 setting and writes the settings to disk.
    ''' </summary>
    Public Sub WebSelSave1_Click_1(sender As Object, e As EventArgs) Handles WebSelSave1.Click
        Try

            ' The text is stored exactly as typed, with no check, so an empty box saves an empty
            ' value.
            My.Settings.webdjbrow1 = PlayerWebPg1.Text
            My.Settings.Save()
            ' Shown only after Save returns. A failure skips the message, and the empty Catch
            ' gives no feedback.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Buttons 2 to 8 follow the same pattern, each pairing PlayerWebPgN with its own webdjbrowN
    ''' setting.
    ''' </summary>
    Public Sub WebSelSave2_Click(sender As Object, e As EventArgs) Handles WebSelSave2.Click
        Try

            My.Settings.webdjbrow2 = PlayerWebPg2.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try

    End Sub
    Public Sub WebSelSave3_Click(sender As Object, e As EventArgs) Handles WebSelSave3.Click
        Try

            My.Settings.webdjbrow3 = PlayerWebPg3.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try

    End Sub
    Public Sub WebSelSave4_Click(sender As Object, e As EventArgs) Handles WebSelSave4.Click
        Try

            My.Settings.webdjbrow4 = PlayerWebPg4.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try

    End Sub
    Public Sub WebSelSave5_Click(sender As Object, e As EventArgs) Handles WebSelSave5.Click
        Try

            My.Settings.webdjbrow5 = PlayerWebPg5.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try

    End Sub
    Public Sub WebSelSave6_Click(sender As Object, e As EventArgs) Handles WebSelSave6.Click
        Try

            My.Settings.webdjbrow6 = PlayerWebPg6.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try
    End Sub
    Public Sub WebSelSave7_Click(sender As Object, e As EventArgs) Handles WebSelSave7.Click
        Try

            My.Settings.webdjbrow7 = PlayerWebPg7.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The last slot saves PlayerWebPg8 to webdjbrow8. Each button saves only its own setting,
    ''' although Save writes the whole settings file.
    ''' </summary>
    Public Sub WebSelSave8_Click(sender As Object, e As EventArgs) Handles WebSelSave8.Click
        Try

            My.Settings.webdjbrow8 = PlayerWebPg8.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbExclamation, "Pelnelia")
        Catch
        End Try
    End Sub
End Class

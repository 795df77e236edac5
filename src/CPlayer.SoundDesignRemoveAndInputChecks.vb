' Event handlers on the CPlayer form for three jobs: filling and trimming the numbered sound
' lists, folding or hiding option panels, and checking numbers typed into text boxes. Adding and
' removing entries in a list also rewrites the matching SelQty label from the list's full count,
' so label and list stay in step. The panel handlers come in pairs that set opposite visibility
' and fixed sizes, so the on-screen state depends on which handler of each pair ran last. The
' text-box handlers show a bilingual message for a bad value, and the action boxes also mark
' exactly one of four function checkboxes. Almost every handler ends in an empty Catch, so a
' failure leaves the form part-way updated with no message.
Imports WMPLib
Imports PELNELIA.BussinessClassLayer
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both branches add the picked paths to CreateListBox8; they differ only in TransitionList.
    ''' When the list starts empty, TransitionList ends empty; otherwise it ends holding just this
    ''' pick. For example, with 2 rows already listed and 3 files picked, CreateListBox8 has 5 rows,
    ''' SelQty8 shows "5" and TransitionList has 3 rows.
    ''' </summary>
    Sub SoundMediaAdd8_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaAdd8.Click
        Try

            ' The clear runs before the dialog opens, so a cancelled pick also leaves
            ' TransitionList empty rather than keeping the previous batch.
            TransitionList.Items.Clear()
            If CreateListBox8.Items.Count = 0 Then
                Try
                    ' Multiselect is set again on each click because the Reset on cancel returns
                    ' the dialog's properties to their defaults, which turns multiple selection
                    ' off.
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        ' Reset also drops the file names from the last dialog, so the next open
                        ' starts without them.
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                        For Each FileShown As String In OpenFileDialog1.FileNames
                            ' Items.Add does no duplicate check, so picking a path that is already
                            ' listed adds a second row for it.
                            CreateListBox8.Items.Add(FileShown)
                        Next
                        ' The label is taken from the whole list after adding, not from the number
                        ' of files just picked.
                        SelQty8.Text = CStr(CreateListBox8.Items.Count)

                        ' The first row is selected only when nothing is selected yet, so an
                        ' existing selection survives the add; CInt("-1") and CInt("0") are simply
                        ' -1 and 0.
                        If CreateListBox8.SelectedIndex = CInt("-1") Then
                            CreateListBox8.SelectedIndex = CInt("0")
                        End If

                    End If

                Catch ex As Exception
                End Try
            Else
                TransitionList.Items.Clear()
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                        For Each FileShown As String In OpenFileDialog1.FileNames
                            CreateListBox8.Items.Add(FileShown)
                            ' Only files from this pick reach TransitionList, since it was cleared
                            ' just above.
                            TransitionList.Items.Add(FileShown)
                        Next
                        SelQty8.Text = CStr(CreateListBox8.Items.Count)

                        If CreateListBox8.SelectedIndex = CInt("-1") Then
                            CreateListBox8.SelectedIndex = CInt("0")
                        End If

                    End If
                Catch ex As Exception
                End Try
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Removes the selected row and then recounts. With 4 rows and the second row selected, one row
    ''' goes and SelQty1 shows "3". With no selection, SelectedIndex is -1, the list is left alone,
    ''' and the label is still rewritten with the unchanged count.
    ''' </summary>
    Public Sub SoundMediaSubtr1_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr1.Click
        Try
            ' RemoveAt takes out the selected row itself, even when the same path was added twice.
            If CreateListBox1.SelectedIndex >= 0 Then CreateListBox1.Items.RemoveAt(CreateListBox1.SelectedIndex)
            SelQty1.Text = CStr(CreateListBox1.Items.Count)

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' The same remove-and-recount steps as SoundMediaSubtr1_Click; each of these eight handlers
    ''' touches only its own numbered list and SelQty label.
    ''' </summary>
    Public Sub SoundMediaSubtr2_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr2.Click
        Try
            If CreateListBox2.SelectedIndex >= 0 Then CreateListBox2.Items.RemoveAt(CreateListBox2.SelectedIndex)
            SelQty2.Text = CStr(CreateListBox2.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    Public Sub SoundMediaSubtr3_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr3.Click
        Try
            If CreateListBox3.SelectedIndex >= 0 Then CreateListBox3.Items.RemoveAt(CreateListBox3.SelectedIndex)
            SelQty3.Text = CStr(CreateListBox3.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    Public Sub SoundMediaSubtr4_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr4.Click
        Try
            If CreateListBox4.SelectedIndex >= 0 Then CreateListBox4.Items.RemoveAt(CreateListBox4.SelectedIndex)
            SelQty4.Text = CStr(CreateListBox4.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    Public Sub SoundMediaSubtr5_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr5.Click
        Try
            If CreateListBox5.SelectedIndex >= 0 Then CreateListBox5.Items.RemoveAt(CreateListBox5.SelectedIndex)
            SelQty5.Text = CStr(CreateListBox5.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    Public Sub SoundMediaSubtr6_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr6.Click
        Try
            If CreateListBox6.SelectedIndex >= 0 Then CreateListBox6.Items.RemoveAt(CreateListBox6.SelectedIndex)
            SelQty6.Text = CStr(CreateListBox6.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    Public Sub SoundMediaSubtr7_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr7.Click
        Try
            If CreateListBox7.SelectedIndex >= 0 Then CreateListBox7.Items.RemoveAt(CreateListBox7.SelectedIndex)
            SelQty7.Text = CStr(CreateListBox7.Items.Count)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Removing from CreateListBox8 does not touch TransitionList, so a path added there by
    ''' SoundMediaAdd8_Click stays after its row is removed here.
    ''' </summary>
    Public Sub SoundMediaSubtr8_Click(sender As System.Object, e As System.EventArgs) Handles SoundMediaSubtr8.Click
        Try
            If CreateListBox8.SelectedIndex >= 0 Then CreateListBox8.Items.RemoveAt(CreateListBox8.SelectedIndex)
            SelQty8.Text = CStr(CreateListBox8.Items.Count)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Folds the song function panel to a 218-pixel strip while keeping the 868 width;
    ''' DownForTimeFuntions_Click below restores the 605 height. The close button shows only in the
    ''' full-height state.
    ''' </summary>
    Public Sub UpForTimeFuntions_Click(sender As System.Object, e As System.EventArgs) Handles UpForTimeFuntions.Click
        Try
            SongFPanelClosebtn.Visible = False
            SongFunctionPanel.Size = New System.Drawing.Size(868, 218)

        Catch : End Try
    End Sub
    ''' <summary>
    ''' The opposite of UpForTimeFuntions_Click: this sets full height and shows the close button
    ''' again.
    ''' </summary>
    Public Sub DownForTimeFuntions_Click(sender As System.Object, e As System.EventArgs) Handles DownForTimeFuntions.Click
        Try
            SongFPanelClosebtn.Visible = True
            SongFunctionPanel.Size = New System.Drawing.Size(868, 605)

        Catch : End Try
    End Sub
    ''' <summary>
    ''' Hides the now-playing labels, the mouse position labels and the timer controls, and hides
    ''' the close item itself as well. No handler in this file shows them again.
    ''' </summary>
    Public Sub MenuStrip2Close_Click(sender As System.Object, e As System.EventArgs) Handles MenuStrip2Close.Click
        Try

            SelectionRunning.Visible = False
            nowplayingLb.Visible = False
            sonandolb.Visible = False
            indexingNum1.Visible = False
            MenuStrip2Close.Visible = False
            TrackNumlb.Visible = False
            mousePosX.Visible = False
            mousePosY.Visible = False
            mouseGo.Visible = False
            mouseOutGo.Visible = False

            srtMfuncTimer.Visible = False
            stopMfuctimer.Visible = False
            MfuncXLb.Visible = False
            MfuncYlb.Visible = False
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Shrinks the options panel to a 277-wide column on the right. 591 + 277 = 868, so the
    ''' column's right edge lines up with the full panel's edge, and y stays 25 as in the full
    ''' state. The close button and reopen button swap, so one close button is always visible.
    ''' </summary>
    Public Sub PictureBox5_Click_2(sender As System.Object, e As System.EventArgs) Handles OptionsFpanelreducer.Click
        Try
            OptionsFpanelreOpen.Visible = True
            OptionsFpanelreducer.Visible = False
            OptionsFillClosebtn.Visible = False

            OptionsFillClosebtn2.Visible = True
            OptionsFillOptionsPanel.Size = New System.Drawing.Size(277, 605)
            OptionsFillOptionsPanel.Location = New Point(591, 25)
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Undoes PictureBox5_Click_2: full 868 x 605 size at (0, 25), with the first close button and
    ''' the reducer shown again.
    ''' </summary>
    Public Sub OptionsFpanelreOpen_Click(sender As System.Object, e As System.EventArgs) Handles OptionsFpanelreOpen.Click
        Try
            OptionsFpanelreOpen.Visible = False
            OptionsFpanelreducer.Visible = True
            OptionsFillClosebtn.Visible = True

            OptionsFillClosebtn2.Visible = False
            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Location = New Point(0, 25)
            OptionsFillClosebtn2.Visible = False
        Catch : End Try
    End Sub

    ''' <summary>
    ''' The panel is hidden and shrunk to 0 x 0. OptionsFpanelreOpen_Click sets its size and
    ''' location again but does not make it visible.
    ''' </summary>
    Public Sub PictureBox5_Click_3(sender As System.Object, e As System.EventArgs) Handles OptionsFillClosebtn.Click
        Try
            OptionsFillOptionsPanel.Visible = False
            OptionsFillOptionsPanel.Size = New System.Drawing.Size(0, 0)
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Hides the global functions panel the same way, leaving it at 0 x 0 until its size is set
    ''' again.
    ''' </summary>
    Public Sub PictureBox5_Click_5(sender As System.Object, e As System.EventArgs) Handles GlobalFClosebtn.Click
        Try
            GlobalfunctionsPanel.Visible = False
            GlobalfunctionsPanel.Size = New System.Drawing.Size(0, 0)
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Runs on every change of the text, both typed and set from code, so the message can appear
    ''' once per keystroke while a number is being entered.
    ''' </summary>
    Public Sub findandplayselection_TextChanged(sender As System.Object, e As System.EventArgs) Handles findandplayselection.TextChanged
        Try
            ' The text is converted to a number for both comparisons, so only values above 0 and
            ' up to 8 pass without the message. For example, "3" and "8" pass while "0" and "9"
            ' show it. Typing "12" shows it once the second digit is entered, and a fraction such
            ' as "2.5" passes. Text that is not a number shows it too; an emptied box shows nothing.
            If findandplayselection.Text <= 0 Or findandplayselection.Text > 8 Then
                ' MsgBox is modal; the handler leaves the text as typed and returns once the box
                ' is closed.
                MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch
            If findandplayselection.Text.Trim() <> "" Then MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same hide-and-shrink as PictureBox5_Click_3, reached from the close button that is shown
    ''' only in the collapsed column state.
    ''' </summary>
    Public Sub OptionsFillClosebtn2_Click(sender As System.Object, e As System.EventArgs) Handles OptionsFillClosebtn2.Click
        Try
            OptionsFillOptionsPanel.Visible = False
            OptionsFillOptionsPanel.Size = New System.Drawing.Size(0, 0)
        Catch : End Try
    End Sub

    ''' <summary>
    ''' The same check and messages as findandplayselection_TextChanged. Values above 0 and up to 8
    ''' are silent, and "8.5" shows the message because it compares greater than 8.
    ''' VolumeLowerInput, PlayerStartInput, PlayerStopInput and PlayerOption below repeat this check
    ''' for their own boxes.
    ''' </summary>
    Public Sub webpageplayerselect_TextChanged(sender As System.Object, e As System.EventArgs) Handles webpageplayerselect.TextChanged
        Try
            ' Or does not short-circuit, so the text is converted to a number for both comparisons
            ' even when the first one is already true.
            If webpageplayerselect.Text <= 0 Or webpageplayerselect.Text > 8 Then
                MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch
            If webpageplayerselect.Text.Trim() <> "" Then MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        End Try
    End Sub

    Public Sub VolumeLowerInput_TextChanged(sender As System.Object, e As System.EventArgs) Handles VolumeLowerInput.TextChanged
        Try
            If VolumeLowerInput.Text <= 0 Or VolumeLowerInput.Text > 8 Then
                MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch
            If VolumeLowerInput.Text.Trim() <> "" Then MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        End Try
    End Sub

    Public Sub PlayerStartInput_TextChanged(sender As System.Object, e As System.EventArgs) Handles PlayerStartInput.TextChanged
        Try
            If PlayerStartInput.Text <= 0 Or PlayerStartInput.Text > 8 Then
                MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch
            If PlayerStartInput.Text.Trim() <> "" Then MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        End Try

    End Sub

    Public Sub PlayerStopInput_TextChanged(sender As System.Object, e As System.EventArgs) Handles PlayerStopInput.TextChanged
        Try
            If PlayerStopInput.Text <= 0 Or PlayerStopInput.Text > 8 Then
                MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch
            If PlayerStopInput.Text.Trim() <> "" Then MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        End Try
    End Sub

    Public Sub PlayerOption_TextChanged(sender As System.Object, e As System.EventArgs) Handles PlayerOption.TextChanged
        Try
            If PlayerOption.Text <= 0 Or PlayerOption.Text > 8 Then
                MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch
            If PlayerOption.Text.Trim() <> "" Then MsgBox("Enter a player number from: 0 - 8" & vbCr & "Entre un número de Reproductor desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        End Try
    End Sub

    Public Sub OPTPicBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles OPTPicBox1.TextChanged
        Try
            ' Only 0 through 15 pass without the message: -1 and 16 show it. Non-empty text that
            ' does not convert to a number also shows it. Empty text throws to the outer Catch, and
            ' the checkbox update below is skipped.
            Try
                ' Fractions are compared as they stand: "15.5" passes because it is below 16, and
                ' "-0.5" shows the message because it is below 0.
                If OPTPicBox1.Text < 0 Or OPTPicBox1.Text >= 16 Then
                    MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
                End If
            Catch When OPTPicBox1.Text.Trim() <> ""
                ' The When filter keeps empty or blank text out of this Catch, so clearing the box
                ' to retype is silent.
                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
            End Try
            ' These lines run after the range check even when the message was shown, so
            ' out-of-range or non-numeric text still switches the checkboxes.
            Try
                SongFunctionsCheckBox.CheckState = CheckState.Unchecked
                DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
                ' Exactly one of the four boxes ends up checked: the photo one for the OPTPicBox
                ' handlers. Setting CheckState can raise each checkbox's own change events.
                PhotoFunctionsCheckBox.CheckState = CheckState.Checked
                IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            Catch : End Try
        Catch : End Try
    End Sub

    ''' <summary>
    ''' The same validation as OPTPicBox1_TextChanged; this box marks the song functions checkbox
    ''' and clears the other three.
    ''' </summary>
    Public Sub OPTSearchBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles OPTSearchBox1.TextChanged
        Try
            Try
                If OPTSearchBox1.Text < 0 Or OPTSearchBox1.Text >= 16 Then
                    MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
                End If
            Catch When OPTSearchBox1.Text.Trim() <> ""
                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
            End Try
            Try
                SongFunctionsCheckBox.CheckState = CheckState.Checked
                PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
                DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
                IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            Catch : End Try
        Catch : End Try
    End Sub

    ''' <summary>
    ''' The same validation again; the index box marks IndexSongFunctionsCheckbox. None of these six
    ''' handlers checks DateTimeFunctionsCheckBox.
    ''' </summary>
    Public Sub OPTIndexBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles OPTIndexBox1.TextChanged
        Try
            Try
                If OPTIndexBox1.Text < 0 Or OPTIndexBox1.Text >= 16 Then
                    MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
                End If
            Catch When OPTIndexBox1.Text.Trim() <> ""
                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
            End Try
            Try
                SongFunctionsCheckBox.CheckState = CheckState.Unchecked
                PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
                DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
                IndexSongFunctionsCheckbox.CheckState = CheckState.Checked
            Catch : End Try
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Behaves exactly like OPTPicBox1_TextChanged for the second picture action box, leaving only
    ''' the photo checkbox checked.
    ''' </summary>
    Public Sub OPTPicBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles OPTPicBox2.TextChanged
        Try
            Try
                If OPTPicBox2.Text < 0 Or OPTPicBox2.Text >= 16 Then
                    MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
                End If
            Catch When OPTPicBox2.Text.Trim() <> ""
                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
            End Try
            Try
                SongFunctionsCheckBox.CheckState = CheckState.Unchecked
                PhotoFunctionsCheckBox.CheckState = CheckState.Checked
                DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
                IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            Catch : End Try
        Catch : End Try

    End Sub

    ''' <summary>
    ''' Behaves exactly like OPTSearchBox1_TextChanged, leaving only the song checkbox checked;
    ''' empty text skips the checkbox step here too.
    ''' </summary>
    Public Sub OPTSearchBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles OPTSearchBox2.TextChanged
        Try
            Try
                If OPTSearchBox2.Text < 0 Or OPTSearchBox2.Text >= 16 Then
                    MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
                End If
            Catch When OPTSearchBox2.Text.Trim() <> ""
                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
            End Try
            Try
                SongFunctionsCheckBox.CheckState = CheckState.Checked
                PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
                DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
                IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            Catch : End Try
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Behaves exactly like OPTIndexBox1_TextChanged, leaving only the index checkbox checked
    ''' unless the text is empty.
    ''' </summary>
    Public Sub OPTIndexBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles OPTIndexBox2.TextChanged
        Try
            Try
                If OPTIndexBox2.Text < 0 Or OPTIndexBox2.Text >= 16 Then
                    MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
                End If
            Catch When OPTIndexBox2.Text.Trim() <> ""
                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
            End Try
            Try
                SongFunctionsCheckBox.CheckState = CheckState.Unchecked
                PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
                DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
                IndexSongFunctionsCheckbox.CheckState = CheckState.Checked
            Catch : End Try
        Catch : End Try
    End Sub
End Class

' Event handlers for one Windows Forms screen: a text search over a chord list, a button that
' aborts a pending Windows shutdown, mode checkboxes, the activation of Timer98 from paired date
' and time checkboxes, and saving and loading a picture list as a text file with one item per
' line. Option Compare Text makes the string comparisons in this file ignore case. The date/time,
' song, photo and index-song checkboxes act as shared mode state. The time activation handler and
' OPTTimeBox1 both leave only the date/time mode checked, and checking song mode disables the
' other three. Every handler wraps its work in Try/Catch, and only the save handler reports an
' error to the user.
Option Compare Text

Imports System.IO

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans every item in ChordsDJList1 for InstSongBox text as a case-insensitive substring, then
    ''' tells the user in English and Spanish whether anything matched.
    ''' </summary>
    Public Sub PictureBox3_Click_3(ByVal sender As Object, ByVal e As EventArgs) Handles searchButton1.Click

        Try
            Dim i As Integer

            ' Loose typing converts the string "-1" to the integer -1, which clears the selection
            ' before the scan.
            ChordsDJList1.SelectedIndex = "-1" 'clear all entries

            ' A later match is assigned over an earlier one. For items "Am", "C", "Cmaj" and the
            ' search "c", index 1 and then index 2 are selected, so srchnum ends at "3".
            For i = 0 To (ChordsDJList1.Items.Count - 1)
                Dim chordVariable As String
                chordVariable = ChordsDJList1.Items.Item(i)

                ' InStr finds an empty search string at position 1, so empty text matches every
                ' item and the last item ends up selected.
                If InStr(chordVariable.ToLower(), InstSongBox.Text.ToLower(), CompareMethod.Text) <> 0 Then
                    ' Item i itself is selected, so with duplicate entries the copy that matched
                    ' is the one selected.
                    ChordsDJList1.SelectedIndex = i

                End If
                ' This runs on every pass, so srchnum shows the 1-based position of the current
                ' selection, or 0 until something matches. With an empty list it is never updated.
                srchnum.Text = ChordsDJList1.SelectedIndex + 1
                SongTransits.Text = srchnum.Text

            Next i

            ' The text check makes an empty search report no match even though the scan selected
            ' the last item.
            If InstSongBox.Text <> "" And ChordsDJList1.SelectedIndex <> -1 Then
                MsgBox("Your search has been Found." & vbCr & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Pelnelia")
            Else
                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' "shutdown -a" cancels a pending Windows shutdown. Shell does not wait, so the message
    ''' appears whether or not a shutdown was pending.
    ''' </summary>
    Public Sub PictureBox42_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox42.Click
        Try
            Shell("shutdown -a", AppWinStyle.MinimizedFocus, False)
            MsgBox("Your Computer aborted operation" & Chr(13) & "Su Computadora abortó la operación")
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Button150_Click(ByVal sender As Object, ByVal e As EventArgs) Handles reminderclosebtn.Click
        Try
            Reminder1.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Puts the screen in date/time mode, pairs DatechkActbox1 with the time box, and, for each
    ''' date/time slot, either starts Timer98 or hides that slot's labels.
    ''' </summary>
    Public Sub TchkActivatebox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TimechkActivatebox1.CheckedChanged
        'Time Checkboxes Below
        Try
            ' These modes are set before the slot checks below, so each inner date/time test sees
            ' the checked state set here.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            If TimechkActivatebox1.CheckState = CheckState.Checked Then
                DatechkActbox1.CheckState = CheckState.Checked
            Else
                ' This branch runs only when the box is already unchecked, so the assignment
                ' changes nothing and does not raise this handler again.
                TimechkActivatebox1.CheckState = CheckState.Unchecked
                DatechkActbox1.CheckState = CheckState.Unchecked
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False


            End If
            ' "A And B = True" evaluates as A And (B = True). This handler only ever enables
            ' Timer98 and never disables it, so a timer started earlier keeps running after slots
            ' are cleared.
            If TimechkActivatebox1.Checked And DatechkActbox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If

            ' Slots 1 to 12 follow the same rule as the first pair: both the date box and the time
            ' box must be checked, or the slot's labels are hidden.
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If
            If TaDtChckBox2.Checked And TaTmeChckBox2.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If
            If TaDtChckBox3.Checked And TaTmeChckBox3.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If
            If TaDtChckBox4.Checked And TaTmeChckBox4.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum5.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If
            If TaDtChckBox5.Checked And TaTmeChckBox5.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum4.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If
            If TaDtChckBox6.Checked And TaTmeChckBox6.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If
            If TaDtChckBox7.Checked And TaTmeChckBox7.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If
            If TaDtChckBox8.Checked And TaTmeChckBox8.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If
            If TaDtChckBox9.Checked And TaTmeChckBox9.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum9.Visible = False
            End If
            If TaDtChckBox10.Checked And TaTmeChckBox10.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum10.Visible = False
            End If
            If TaDtChckBox11.Checked And TaTmeChckBox11.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum11.Visible = False
            End If
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                functionNum12.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    'End of check box changes
    Public Sub SongFunctionsCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SongFunctionsCheckBox.CheckedChanged 'Change song options here
        ' While song mode is checked, the other three mode boxes are disabled. The song box itself
        ' stays enabled so it can be unchecked to re-enable them.
        Try
            If SongFunctionsCheckBox.Checked = True Then
                DateTimeFunctionsCheckBox.Enabled = False
                DateTimeFunctionsCheckBox.Enabled = False
                PhotoFunctionsCheckBox.Enabled = False
                IndexSongFunctionsCheckbox.Enabled = False
            Else
                DateTimeFunctionsCheckBox.Enabled = True
                PhotoFunctionsCheckBox.Enabled = True
                IndexSongFunctionsCheckbox.Enabled = True
                DateTimeFunctionsCheckBox.Enabled = True
                SongFunctionsCheckBox.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the options panel at a fixed 868 by 605 size and shows its groups, including the SMTP
    ''' help that mailhelpbtn also shows.
    ''' </summary>
    Public Sub actionsbtn1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actionsTbtn1.Click
        Try
            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    Public Sub OPTTimeBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles OPTTimeBox1.TextChanged
        Try
            ' With Option Compare Text and loose typing, the text is converted to a number here.
            ' Non-numeric text gets the warning first, as the action boxes such as OPTPicBox1 do. Empty
            ' text throws, and the outer Catch then skips the mode reset below. Out-of-range and
            ' non-numeric values only warn, so "16" still resets the modes. "15" and "3.5" pass
            ' silently.
            If (OPTTimeBox1.Text.Trim() <> "" And Not IsNumeric(OPTTimeBox1.Text)) OrElse (OPTTimeBox1.Text < 0 Or OPTTimeBox1.Text >= 16) Then
                MsgBox("Enter an Action from: 0 - 15." & Chr(13) & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")
            End If
            ' Whether or not a warning was shown, only date/time mode is left checked, the same
            ' state the time activation handler sets.
            Try
                'lose all check options
                SongFunctionsCheckBox.CheckState = CheckState.Unchecked
                PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
                DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
                IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shrinking the eight player groups to zero size hides their content without touching Visible.
    ''' Nothing in this file restores their size.
    ''' </summary>
    Public Sub cmplyerssoff_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmplyerssoff.Click
        Try
            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' FileOk runs before the dialog closes. e.Cancel is left unset, so the dialog closes even when
    ''' writing fails; the Catch then says the list was not saved.
    ''' </summary>
    Public Sub SaveFileDialog10_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog10.FileOk
        Try
            ' The file at this path is overwritten. Each item is written with ToString on its own
            ' line, which is the format the open handler expects.
            Using sw As New System.IO.StreamWriter(SaveFileDialog10.FileName)
                Dim i As Integer
                ' An empty list writes an empty file and still reports "Saved."
                For i = 0 To PictureListBox1.Items.Count - 1
                    sw.WriteLine(PictureListBox1.Items.Item(i))
                Next i
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Loads a saved list and appends it to PictureListBox1 without clearing it, so opening the
    ''' same file twice duplicates its entries.
    ''' </summary>
    Public Sub OpenFileDialog20_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog20.FileOk
        Try
            Dim Lines() As String
            Dim Items As String
            Dim strstring As String
            Dim intIndex As Integer
            Dim fs As New StreamReader(OpenFileDialog20.FileName)

            strstring = fs.ReadToEnd()
            fs.Close()
            ' The text is split only on CR+LF, the line ending WriteLine uses on Windows. A file
            ' with bare LF endings loads as a single item, and a trailing CR+LF yields an empty
            ' last element.
            Lines = strstring.Split(New String() {vbCrLf}, StringSplitOptions.None)
            ' The blank-line cleanup below runs over the whole list, so blank items that were
            ' already present are removed as well.
            PictureListBox1.Items.AddRange(Lines)
            Items = ""
            'remove the blank lines first
            For intIndex = PictureListBox1.Items.Count - 1 To 0 Step -1
                If PictureListBox1.Items.Item(intIndex).ToString.Trim.Length = 0 Then
                    PictureListBox1.Items.RemoveAt(intIndex)
                ElseIf PictureListBox1.Items.Item(intIndex).ToString.IndexOf(Items) <= -1 Then
                    PictureListBox1.Items.RemoveAt(intIndex)
                End If
            Next
            ' The count covers every item in the list, including those present before this load.
            PiclistboxLbQty1.Text = PictureListBox1.Items.Count
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the same SMTP help group that the actions button opens.
    ''' </summary>
    Public Sub PictureBox45_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mailhelpbtn.Click
        Try
            'View Help
            SmtpHelpGroupBox.Visible = True
        Catch ex As Exception
        End Try
    End Sub
End Class

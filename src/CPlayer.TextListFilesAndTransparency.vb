' Drives eight numbered slots, each tying a checkbox, a text overlay form, a list box, a count box
' and an open and a save dialog, so the user can key out an overlay's background and load or store
' its text list. A load button shows its open dialog. The dialog's FileOk handler fills the list
' and the count before ShowDialog returns, and the button handler then selects the first entry. A
' save button only shows its save dialog, and that dialog's FileOk handler writes the file.
' ColorDialog1 is shared by all eight transparency checkboxes, so each pick carries into the next.
' Every handler catches its own exceptions, and only the save handlers tell the user.
Option Compare Text

Imports System.IO
Imports System.Timers
Imports System.Drawing.Drawing2D

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking makes CreateText1 show only its text. The chosen color becomes both TransparencyKey
    ''' and BackColor, so the form's background is drawn in the key color and is not shown, and the
    ''' text box border is dropped so no frame stays visible. Unchecking restores an opaque black
    ''' background and a 3D border. The key is taken from ColorDialog1.Color whatever the dialog
    ''' returns, so a cancelled pick still keys a color out.
    ''' </summary>
    Private Sub TextTrans1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans1.CheckedChanged
        ' Exceptions from the dialog or the overlay form are swallowed, leaving the overlay in
        ' whatever state the steps before the failure set.
        Try
            If (TextTrans1.CheckState = CheckState.Checked) Then
                CreateText1.AllowTransparency = True
                ' On Cancel, Reset returns the dialog to its defaults, which sets Color to black.
                ' Black then becomes both key and background on the lines below, so anything on
                ' the overlay drawn in black also turns transparent.
                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText1.BackColor = ColorDialog1.Color
                End If
                ' Key and background must be the same color for the background to drop out. For
                ' example, with the key red and the background black, the black background would
                ' stay visible.
                CreateText1.TransparencyKey = ColorDialog1.Color
                CreateText1.BackColor = ColorDialog1.Color
                CreateText1.Text1.BorderStyle = BorderStyle.None
            Else
                CreateText1.AllowTransparency = False
                CreateText1.BackColor = Color.Black
                CreateText1.Text1.BorderStyle = BorderStyle.Fixed3D
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as TextTrans1_CheckedChanged, on CreateText2. Because ColorDialog1 is shared, the
    ''' dialog opens on the color last chosen for any slot, and confirming it unchanged gives
    ''' CreateText2 that same key.
    ''' </summary>
    Private Sub TextTrans2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans2.CheckedChanged
        Try
            If (TextTrans2.CheckState = CheckState.Checked) Then
                CreateText2.AllowTransparency = True
                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText2.BackColor = ColorDialog1.Color
                End If
                CreateText2.TransparencyKey = ColorDialog1.Color
                CreateText2.BackColor = ColorDialog1.Color
                CreateText2.Text1.BorderStyle = BorderStyle.None
            Else
                CreateText2.AllowTransparency = False
                CreateText2.BackColor = Color.Black
                CreateText2.Text1.BorderStyle = BorderStyle.Fixed3D
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as slot 1, on CreateText3. Unchecking never opens the dialog, so turning
    ''' transparency off is immediate and leaves ColorDialog1's color as it was.
    ''' </summary>
    Private Sub TextTrans3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans3.CheckedChanged
        Try
            If (TextTrans3.CheckState = CheckState.Checked) Then
                CreateText3.AllowTransparency = True
                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText3.BackColor = ColorDialog1.Color
                End If
                CreateText3.TransparencyKey = ColorDialog1.Color
                CreateText3.BackColor = ColorDialog1.Color
                CreateText3.Text1.BorderStyle = BorderStyle.None
            Else
                CreateText3.AllowTransparency = False
                CreateText3.BackColor = Color.Black
                CreateText3.Text1.BorderStyle = BorderStyle.Fixed3D
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 4 version for CreateText4. Each check opens the dialog again, so rechecking after an
    ''' uncheck asks for a color anew instead of restoring the earlier key.
    ''' </summary>
    Private Sub TextTrans4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans4.CheckedChanged
        Try
            If (TextTrans4.CheckState = CheckState.Checked) Then
                CreateText4.AllowTransparency = True
                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText4.BackColor = ColorDialog1.Color
                End If
                CreateText4.TransparencyKey = ColorDialog1.Color
                CreateText4.BackColor = ColorDialog1.Color
                CreateText4.Text1.BorderStyle = BorderStyle.None
            Else
                CreateText4.AllowTransparency = False
                CreateText4.BackColor = Color.Black
                CreateText4.Text1.BorderStyle = BorderStyle.Fixed3D
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 5 version for CreateText5. CheckedChanged fires for both directions of the toggle, so
    ''' the branch is chosen from the CheckState read here.
    ''' </summary>
    Private Sub TextTrans5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans5.CheckedChanged
        Try
            If (TextTrans5.CheckState = CheckState.Checked) Then
                CreateText5.AllowTransparency = True
                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText5.BackColor = ColorDialog1.Color
                End If
                CreateText5.TransparencyKey = ColorDialog1.Color
                CreateText5.BackColor = ColorDialog1.Color
                CreateText5.Text1.BorderStyle = BorderStyle.None
            Else
                CreateText5.AllowTransparency = False
                CreateText5.BackColor = Color.Black
                CreateText5.Text1.BorderStyle = BorderStyle.Fixed3D
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 6 version for CreateText6. Changing TextTrans6's check state from code also runs this
    ''' handler and opens the color dialog.
    ''' </summary>
    Private Sub TextTrans6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans6.CheckedChanged

        Try
            If (TextTrans6.CheckState = CheckState.Checked) Then

                CreateText6.AllowTransparency = True

                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText6.BackColor = ColorDialog1.Color
                End If

                CreateText6.TransparencyKey = ColorDialog1.Color
                CreateText6.BackColor = ColorDialog1.Color
                CreateText6.Text1.BorderStyle = BorderStyle.None

            Else

                CreateText6.AllowTransparency = False
                CreateText6.BackColor = Color.Black
                CreateText6.Text1.BorderStyle = BorderStyle.Fixed3D

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 7 version for CreateText7, in the same order: AllowTransparency first, then the color
    ''' pick, then key, background and border.
    ''' </summary>
    Private Sub TextTrans7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans7.CheckedChanged

        Try
            If (TextTrans7.CheckState = CheckState.Checked) Then

                CreateText7.AllowTransparency = True

                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText7.BackColor = ColorDialog1.Color
                End If

                CreateText7.TransparencyKey = ColorDialog1.Color
                CreateText7.BackColor = ColorDialog1.Color
                CreateText7.Text1.BorderStyle = BorderStyle.None

            Else

                CreateText7.AllowTransparency = False
                CreateText7.BackColor = Color.Black
                CreateText7.Text1.BorderStyle = BorderStyle.Fixed3D

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 8 version for CreateText8. With a cancelled dialog, this overlay ends up keyed and
    ''' painted in black.
    ''' </summary>
    Private Sub TextTrans8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTrans8.CheckedChanged

        Try
            If (TextTrans8.CheckState = CheckState.Checked) Then

                CreateText8.AllowTransparency = True

                If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText8.BackColor = ColorDialog1.Color
                End If

                CreateText8.TransparencyKey = ColorDialog1.Color
                CreateText8.BackColor = ColorDialog1.Color
                CreateText8.Text1.BorderStyle = BorderStyle.None

            Else

                CreateText8.AllowTransparency = False
                CreateText8.BackColor = Color.Black
                CreateText8.Text1.BorderStyle = BorderStyle.Fixed3D

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clicking the first label reverses what hovering over it did. StartTransOff runs before
    ''' TopControsOn, the opposite pair to the hover handler's startTransOn and TopControlsOff.
    ''' </summary>
    Private Sub TranspGLbOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff1.Click

        Try
            ' Both calls share one Try, so if StartTransOff throws, TopControsOn is not reached
            ' and nothing is reported.
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hovering over TranspGLbOff1 calls startTransOn and then TopControlsOff. A throw from the
    ''' first call skips the second.
    ''' </summary>
    Private Sub TranspGLbOff_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff1.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same pair as TranspGLbOff_Click, for label 2. All eight labels make the same calls, so which
    ''' label is clicked does not change the result.
    ''' </summary>
    Private Sub TranspGLbOff2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff2.Click

        Try
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Click handler for label 3, identical to the one for label 1.
    ''' </summary>
    Private Sub TranspGLbOff3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff3.Click

        Try
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Click handler for label 4, identical to the one for label 1.
    ''' </summary>
    Private Sub TranspGLbOff4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff4.Click

        Try
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Click handler for label 5, identical to the one for label 1.
    ''' </summary>
    Private Sub TranspGLbOff5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff5.Click

        Try
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Click handler for label 6, identical to the one for label 1.
    ''' </summary>
    Private Sub TranspGLbOff6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff6.Click

        Try
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Click handler for label 7, identical to the one for label 1.
    ''' </summary>
    Private Sub TranspGLbOff7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff7.Click

        Try
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Click handler for label 8, identical to the one for label 1.
    ''' </summary>
    Private Sub TranspGLbOff8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff8.Click

        Try
            StartTransOff()
            TopControsOn()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hover handler for label 2, making the same calls as the label 1 hover, in the same order.
    ''' </summary>
    Private Sub TranspGLbOff2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff2.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hover handler for label 3, matching the label 1 hover.
    ''' </summary>
    Private Sub TranspGLbOff3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff3.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hover handler for label 4, matching the label 1 hover.
    ''' </summary>
    Private Sub TranspGLbOff4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff4.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hover handler for label 5, matching the label 1 hover.
    ''' </summary>
    Private Sub TranspGLbOff5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff5.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hover handler for label 6, matching the label 1 hover.
    ''' </summary>
    Private Sub TranspGLbOff6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff6.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hover handler for label 7, matching the label 1 hover.
    ''' </summary>
    Private Sub TranspGLbOff7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff7.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hover handler for label 8, matching the label 1 hover.
    ''' </summary>
    Private Sub TranspGLbOff8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspGLbOff8.MouseHover

        Try
            startTransOn()
            TopControlsOff()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads a list for slot 3 through OpenFileDialog64. Confirming the dialog raises its FileOk
    ''' handler before ShowDialog returns, so TextListBox3 already holds the new lines when the
    ''' checks below run.
    ''' </summary>
    Private Sub LoadSelecFiles3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles3.Click

        Try

            ' The inner bare Catch takes every exception, so the outer Catch is never reached from
            ' these lines.
            Try
                ' On Cancel, FileOk is not raised and the list stays as it was. Reset returns the
                ' dialog's properties, FileName among them, to their defaults.
                If OpenFileDialog64.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog64.Reset()
                End If

                ' SelectedIndex is an Integer, so the string literals are converted to numbers for
                ' the comparison and the assignment. With no selection, the first entry is picked.
                ' If the list is empty, setting index 0 throws, the bare Catch takes it and the
                ' count line is skipped.
                If TextListBox3.SelectedIndex = ("-1") Then
                    TextListBox3.SelectedIndex = ("0")
                End If

                ' The count is written as text through implicit conversion. After an OK, the
                ' FileOk handler has already set the same value.
                TextQtyBox3.Text = (TextListBox3.Items.Count)
            Catch

            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fills TextListBox1 from the chosen file. New lines are appended to what the list already
    ''' holds, so loading twice stacks both files, and the filter below runs over old and new
    ''' entries alike. e.Cancel is never set, so the dialog closes even when reading fails, and that
    ''' failure is swallowed with no message.
    ''' </summary>
    Private Sub OpenFileDialog62_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog62.FileOk

        Try
            Dim _File1 As New System.IO.StreamReader(OpenFileDialog62.FileName)
            ' Splitting on CR and on LF separately turns each CRLF pair into two breaks.
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox1.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            ' Walks from the last index down, so RemoveAt only shifts items already checked; a
            ' forward loop would skip the entry after each removal. Example: the items "a", "", "
            ' ", "", "b" lose indexes 3, 2 and 1, leaving "a" and "b" with a count of 2.
            For i As Integer = TextListBox1.Items.Count - 1 To 0 Step -1

                ' Trim is used only for the test, so whitespace-only entries go while kept entries
                ' keep their leading and trailing spaces.
                If TextListBox1.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox1.Items.RemoveAt(i)

                ElseIf TextListBox1.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    ' Entries that are not blank stay when they contain _itemToRemove and are
                    ' removed here otherwise.
                    TextListBox1.Items.RemoveAt(i)
                End If

            Next

            ' Shows the count after filtering, so it matches the entries the list displays.
            TextQtyBox1.Text = (TextListBox1.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same load for TextListBox2 and TextQtyBox2, reached when LoadSelecFiles2 shows
    ''' OpenFileDialog63.
    ''' </summary>
    Private Sub OpenFileDialog63_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog63.FileOk

        Try

            Dim _File1 As New System.IO.StreamReader(OpenFileDialog63.FileName)
            ' Each line becomes an entry. CR LF yields an empty string between the two, for
            ' example "red blue" CR LF "green" gives "red blue", "", "green".
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox2.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            ' Runs backward for the same reason as in the slot 1 handler: each removal shifts only
            ' indexes already visited.
            For i As Integer = TextListBox2.Items.Count - 1 To 0 Step -1
                If TextListBox2.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox2.Items.RemoveAt(i)

                ElseIf TextListBox2.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    TextListBox2.Items.RemoveAt(i)
                End If
            Next

            TextQtyBox2.Text = (TextListBox2.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 3 load, raised from LoadSelecFiles3_Click. The StreamReader constructor throws when the
    ''' file cannot be opened, and the list is then left unchanged.
    ''' </summary>
    Private Sub OpenFileDialog64_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog64.FileOk

        Try
            Dim _File1 As New System.IO.StreamReader(OpenFileDialog64.FileName)
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox3.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            For i As Integer = TextListBox3.Items.Count - 1 To 0 Step -1

                If TextListBox3.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox3.Items.RemoveAt(i)

                ElseIf TextListBox3.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    TextListBox3.Items.RemoveAt(i)
                End If

            Next

            TextQtyBox3.Text = (TextListBox3.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 4 load into TextListBox4. ReadToEnd takes the whole file into one string before
    ''' splitting, so memory use grows with file size.
    ''' </summary>
    Private Sub OpenFileDialog65_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog65.FileOk

        Try
            Dim _File1 As New System.IO.StreamReader(OpenFileDialog65.FileName)
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox4.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            For i As Integer = TextListBox4.Items.Count - 1 To 0 Step -1

                If TextListBox4.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox4.Items.RemoveAt(i)

                ElseIf TextListBox4.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    TextListBox4.Items.RemoveAt(i)
                End If

            Next

            TextQtyBox4.Text = (TextListBox4.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 5 load into TextListBox5. A file holding only line breaks adds nothing once blanks are
    ''' removed, and the count stays at what was already listed.
    ''' </summary>
    Private Sub OpenFileDialog66_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog66.FileOk

        Try
            Dim _File1 As New System.IO.StreamReader(OpenFileDialog66.FileName)
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox5.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            For i As Integer = TextListBox5.Items.Count - 1 To 0 Step -1

                If TextListBox5.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox5.Items.RemoveAt(i)

                ElseIf TextListBox5.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    TextListBox5.Items.RemoveAt(i)
                End If

            Next

            TextQtyBox5.Text = (TextListBox5.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 6 load into TextListBox6. Nothing in the loop compares entries with each other, so
    ''' duplicate lines stay in the list.
    ''' </summary>
    Private Sub OpenFileDialog67_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog67.FileOk

        Try
            Dim _File1 As New System.IO.StreamReader(OpenFileDialog67.FileName)
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox6.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            For i As Integer = TextListBox6.Items.Count - 1 To 0 Step -1

                If TextListBox6.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox6.Items.RemoveAt(i)

                ElseIf TextListBox6.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    TextListBox6.Items.RemoveAt(i)
                End If

            Next

            TextQtyBox6.Text = (TextListBox6.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 7 load into TextListBox7. The count reaches TextQtyBox7 only when every step before it
    ''' succeeded.
    ''' </summary>
    Private Sub OpenFileDialog68_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog68.FileOk

        Try
            Dim _File1 As New System.IO.StreamReader(OpenFileDialog68.FileName)
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox7.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            For i As Integer = TextListBox7.Items.Count - 1 To 0 Step -1

                If TextListBox7.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox7.Items.RemoveAt(i)

                ElseIf TextListBox7.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    TextListBox7.Items.RemoveAt(i)
                End If

            Next

            TextQtyBox7.Text = (TextListBox7.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 8 load into TextListBox8. StreamReader detects the encoding from a byte order mark and
    ''' otherwise reads UTF-8.
    ''' </summary>
    Private Sub OpenFileDialog69_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog69.FileOk

        Try
            Dim _File1 As New System.IO.StreamReader(OpenFileDialog69.FileName)
            Dim _Lines() As String = _File1.ReadToEnd.Split(ControlChars.Cr, ControlChars.Lf)
            _File1.Close()
            TextListBox8.Items.AddRange(_Lines)

            Dim _itemToRemove As String = ""
            For i As Integer = TextListBox8.Items.Count - 1 To 0 Step -1

                If TextListBox8.Items(i).ToString.Trim.Length = 0 Then
                    TextListBox8.Items.RemoveAt(i)

                ElseIf TextListBox8.Items(i).ToString.IndexOf(_itemToRemove) > -1 Then

                Else
                    TextListBox8.Items.RemoveAt(i)
                End If

            Next

            TextQtyBox8.Text = (TextListBox8.Items.Count)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 1 counterpart of LoadSelecFiles3_Click, using OpenFileDialog62 and TextListBox1.
    ''' </summary>
    Private Sub LoadSelecFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles.Click

        Try

            Try
                If OpenFileDialog62.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog62.Reset()
                End If

                If TextListBox1.SelectedIndex = ("-1") Then
                    TextListBox1.SelectedIndex = ("0")
                End If

                TextQtyBox1.Text = (TextListBox1.Items.Count)
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 2 counterpart, using OpenFileDialog63 and TextListBox2.
    ''' </summary>
    Private Sub LoadSelecFiles2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles2.Click

        Try

            Try
                If OpenFileDialog63.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog63.Reset()
                End If

                If TextListBox2.SelectedIndex = ("-1") Then
                    TextListBox2.SelectedIndex = ("0")
                End If

                TextQtyBox2.Text = (TextListBox2.Items.Count)
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 4 counterpart, using OpenFileDialog65 and TextListBox4. The open dialog's number is
    ''' always the list's number plus 61.
    ''' </summary>
    Private Sub LoadSelecFiles4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles4.Click

        Try

            Try
                If OpenFileDialog65.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog65.Reset()
                End If

                If TextListBox4.SelectedIndex = ("-1") Then
                    TextListBox4.SelectedIndex = ("0")
                End If

                TextQtyBox4.Text = (TextListBox4.Items.Count)
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 5 counterpart, using OpenFileDialog66 and TextListBox5.
    ''' </summary>
    Private Sub LoadSelecFiles5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles5.Click

        Try

            Try
                If OpenFileDialog66.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog66.Reset()
                End If

                If TextListBox5.SelectedIndex = ("-1") Then
                    TextListBox5.SelectedIndex = ("0")
                End If

                TextQtyBox5.Text = (TextListBox5.Items.Count)
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 6 counterpart, using OpenFileDialog67 and TextListBox6.
    ''' </summary>
    Private Sub LoadSelecFiles6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles6.Click

        Try

            Try
                If OpenFileDialog67.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog67.Reset()
                End If

                If TextListBox6.SelectedIndex = ("-1") Then
                    TextListBox6.SelectedIndex = ("0")
                End If

                TextQtyBox6.Text = (TextListBox6.Items.Count)
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 7 counterpart, using OpenFileDialog68 and TextListBox7.
    ''' </summary>
    Private Sub LoadSelecFiles7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles7.Click

        Try

            Try
                If OpenFileDialog68.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog68.Reset()
                End If

                If TextListBox7.SelectedIndex = ("-1") Then
                    TextListBox7.SelectedIndex = ("0")
                End If

                TextQtyBox7.Text = (TextListBox7.Items.Count)
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Slot 8 counterpart, using OpenFileDialog69 and TextListBox8.
    ''' </summary>
    Private Sub LoadSelecFiles8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles8.Click

        Try

            Try
                If OpenFileDialog69.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog69.Reset()
                End If

                If TextListBox8.SelectedIndex = ("-1") Then
                    TextListBox8.SelectedIndex = ("0")
                End If

                TextQtyBox8.Text = (TextListBox8.Items.Count)
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only opens SaveFileDialog44. The writing happens in its FileOk handler, which runs before
    ''' ShowDialog returns, and a Cancel simply returns.
    ''' </summary>
    Private Sub saveTxtList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList.Click
        Try
            SaveFileDialog44.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog45, whose FileOk handler writes TextListBox2.
    ''' </summary>
    Private Sub saveTxtList2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList2.Click
        Try
            SaveFileDialog45.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog46, whose FileOk handler writes TextListBox3.
    ''' </summary>
    Private Sub saveTxtList3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList3.Click
        Try
            SaveFileDialog46.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog47, whose FileOk handler writes TextListBox4.
    ''' </summary>
    Private Sub saveTxtList4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList4.Click
        Try
            SaveFileDialog47.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog48, whose FileOk handler writes TextListBox5.
    ''' </summary>
    Private Sub saveTxtList5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList5.Click
        Try
            SaveFileDialog48.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog49, whose FileOk handler writes TextListBox6.
    ''' </summary>
    Private Sub saveTxtList6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList6.Click
        Try
            SaveFileDialog49.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows SaveFileDialog50; any writing is left to that dialog's own FileOk handling.
    ''' </summary>
    Private Sub saveTxtList7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList7.Click
        Try
            SaveFileDialog50.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows SaveFileDialog51; any writing is left to that dialog's own FileOk handling.
    ''' </summary>
    Private Sub saveTxtList8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTxtList8.Click
        Try
            SaveFileDialog51.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes TextListBox1 to the chosen file, one item per line. The StreamWriter path constructor
    ''' creates the file or overwrites an existing one, writing UTF-8. WriteLine ends each line with
    ''' Environment.NewLine, which is CRLF on Windows; the open handlers split that into an entry
    ''' plus an empty one, which they then drop.
    ''' </summary>
    Private Sub SaveFileDialog44_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog44.FileOk

        Try
            Using _Writefile As New System.IO.StreamWriter(SaveFileDialog44.FileName)
                ' An empty list runs the loop zero times and leaves an empty file, which still
                ' gets the Saved message.
                For i As Integer = (0) To (TextListBox1.Items.Count - 1)
                    ' Item(i) is passed as Object, so WriteLine writes its ToString text.
                    _Writefile.WriteLine(TextListBox1.Items.Item(i))
                Next
            End Using
            ' The message is in English and Spanish, separated by blank lines; vbCr is a carriage
            ' return alone.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            ' ex.Message is appended so the user sees the cause. If the failure came partway
            ' through the loop, Using has already closed the writer, and the file keeps the lines
            ' written so far.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Saves TextListBox2 through SaveFileDialog45, the slot 2 partner of OpenFileDialog63.
    ''' </summary>
    Private Sub SaveFileDialog45_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog45.FileOk

        Try

            ' The open handlers read the file back one entry per line.
            Using _Writefile As New System.IO.StreamWriter(SaveFileDialog45.FileName)

                For i As Integer = (0) To (TextListBox2.Items.Count - 1)
                    _Writefile.WriteLine(TextListBox2.Items.Item(i))
                Next
            End Using

            ' Shown only when every line was written and the file closed. Any exception skips it,
            ' and the Catch says the list was not saved.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Saves TextListBox3. Items changed since loading are written as they are now, since the loop
    ''' reads the list at save time.
    ''' </summary>
    Private Sub SaveFileDialog46_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog46.FileOk

        Try

            Using _Writefile As New System.IO.StreamWriter(SaveFileDialog46.FileName)

                For i As Integer = (0) To (TextListBox3.Items.Count - 1)
                    _Writefile.WriteLine(TextListBox3.Items.Item(i))
                Next
            End Using

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Saves TextListBox4. The save dialog's number is the list's number plus 43 here and in each
    ''' save handler shown.
    ''' </summary>
    Private Sub SaveFileDialog47_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog47.FileOk

        Try

            Using _Writefile As New System.IO.StreamWriter(SaveFileDialog47.FileName)

                For i As Integer = (0) To (TextListBox4.Items.Count - 1)
                    _Writefile.WriteLine(TextListBox4.Items.Item(i))
                Next
            End Using

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Saves TextListBox5 through SaveFileDialog48, with the same overwrite and message behavior as
    ''' slot 1.
    ''' </summary>
    Private Sub SaveFileDialog48_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog48.FileOk

        Try

            Using _Writefile As New System.IO.StreamWriter(SaveFileDialog48.FileName)

                For i As Integer = (0) To (TextListBox5.Items.Count - 1)
                    _Writefile.WriteLine(TextListBox5.Items.Item(i))
                Next
            End Using

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Saves TextListBox6 through SaveFileDialog49, with the same overwrite and message behavior as
    ''' slot 1.
    ''' </summary>
    Private Sub SaveFileDialog49_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog49.FileOk

        Try

            Using _Writefile As New System.IO.StreamWriter(SaveFileDialog49.FileName)

                For i As Integer = (0) To (TextListBox6.Items.Count - 1)
                    _Writefile.WriteLine(TextListBox6.Items.Item(i))
                Next
            End Using

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

End Class

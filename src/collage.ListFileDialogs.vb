' Moves picture list box contents to and from plain text files, one entry per line. Each
' SaveFileDialog FileOk handler overwrites the chosen file with one list box's items: dialogs 12
' to 17 serve PictureListBox3 to 8, and dialogs 20 to 27 serve PictureListBox9 to 16. Each
' OpenFileDialog FileOk handler (dialogs 30 to 45 serve PictureListBox1 to 16) reads the whole
' file and splits it into lines. It appends them to its list box, drops blank entries and writes
' the new count into the matching PiclistboxLbQty label. Each handler runs once the user confirms
' a path, and no handler sets e.Cancel.
Imports System.IO

Partial Public Class collage
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs after the user confirms a file name, and the dialog closes whatever happens because
    ''' e.Cancel stays False. It writes PictureListBox3 in display order, so a file saved here can
    ''' be loaded back by OpenFileDialog32, which fills the same list box.
    ''' </summary>
    Private Sub SaveFileDialog12_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog12.FileOk
        Try
            ' This StreamWriter constructor creates the file, or overwrites an existing one from
            ' the start, and encodes text as UTF-8. Nothing is appended to old content. An empty
            ' list box still produces an empty file and the Saved message.
            Using writer13 As New System.IO.StreamWriter(SaveFileDialog12.FileName)
                Dim j As Integer

                ' The index runs from 0 to Count - 1, so with zero items the body never runs.
                ' WriteLine(Object) writes each item's text followed by the writer's newline,
                ' which is CR LF on Windows, so three items give three lines.
                For j = 0 To PictureListBox3.Items.Count - 1
                    writer13.WriteLine(PictureListBox3.Items(j))
                Next

                ' End Using closes the file, which flushes buffered text to disk. Without it the
                ' file can come out short. If a write throws, it still closes the file.
            End Using
            ' Reached only when every line was written. A failure to open or write goes to the
            ' Catch, which says it was not saved. vbCr puts the Spanish text on its own line.
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            ' ex.Message is added after a blank line so the user sees why the open or a write
            ' failed, for example a denied folder or a file locked by another program.
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Same save routine as the handler above, but for PictureListBox4. OpenFileDialog33 reloads
    ''' that list box. Items come out in the order they appear in the list.
    ''' </summary>
    Private Sub SaveFileDialog13_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog13.FileOk
        Try
            ' Opening in overwrite mode means a shorter list fully replaces a longer saved one,
            ' with no leftover lines from the old file.
            Using writer14 As New System.IO.StreamWriter(SaveFileDialog13.FileName)
                Dim j As Integer

                ' Items(j) returns the stored object and WriteLine uses its text form. For items
                ' that came from a load handler, that text is the original line itself.
                For j = 0 To PictureListBox4.Items.Count - 1
                    writer14.WriteLine(PictureListBox4.Items(j))
                Next

            End Using
            ' Shown only after End Using has closed and flushed the file, so the message confirms
            ' the text is on disk.
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Saves PictureListBox5, the list box that OpenFileDialog34 fills.
    ''' </summary>
    Private Sub SaveFileDialog14_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog14.FileOk
        Try
            Using writer15 As New System.IO.StreamWriter(SaveFileDialog14.FileName)
                Dim j As Integer

                ' Items are read by index while the list stays unchanged, so walking forward is
                ' enough here, unlike the load handlers, which remove entries as they go.
                For j = 0 To PictureListBox5.Items.Count - 1
                    writer15.WriteLine(PictureListBox5.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            ' Any exception from creating the writer, writing or closing lands here. The file may
            ' then exist holding only the items written before the failure.
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Saves PictureListBox6, which OpenFileDialog35 reloads. The name writer22 is also used in the
    ''' SaveFileDialog22 handler, but each is local to its own Using block, so they do not clash.
    ''' </summary>
    Private Sub SaveFileDialog15_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog15.FileOk
        Try
            Using writer22 As New System.IO.StreamWriter(SaveFileDialog15.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox6.Items.Count - 1
                    writer22.WriteLine(PictureListBox6.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Saves PictureListBox7, which OpenFileDialog36 reloads.
    ''' </summary>
    Private Sub SaveFileDialog16_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog16.FileOk
        Try
            Using writer17 As New System.IO.StreamWriter(SaveFileDialog16.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox7.Items.Count - 1
                    ' An item becomes exactly one line only if its text holds no line breaks of
                    ' its own. Text containing CR or LF would come back as several entries when
                    ' loaded.
                    writer17.WriteLine(PictureListBox7.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Saves PictureListBox8. OpenFileDialog37 reads such a file back into it.
    ''' </summary>
    Private Sub SaveFileDialog17_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog17.FileOk
        Try
            Using writer18 As New System.IO.StreamWriter(SaveFileDialog17.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox8.Items.Count - 1
                    writer18.WriteLine(PictureListBox8.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Dialog numbering jumps from 17 to 20 here while the list boxes continue from 9.
    ''' SaveFileDialog20 writes PictureListBox9, which OpenFileDialog38 reloads.
    ''' </summary>
    Private Sub SaveFileDialog20_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog20.FileOk
        Try
            Using writer20 As New System.IO.StreamWriter(SaveFileDialog20.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox9.Items.Count - 1
                    writer20.WriteLine(PictureListBox9.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog21 writes PictureListBox10, and OpenFileDialog39 is its loader.
    ''' </summary>
    Private Sub SaveFileDialog21_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog21.FileOk
        Try
            Using writer21 As New System.IO.StreamWriter(SaveFileDialog21.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox10.Items.Count - 1
                    writer21.WriteLine(PictureListBox10.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog22 writes PictureListBox11, and its loader is OpenFileDialog40.
    ''' </summary>
    Private Sub SaveFileDialog22_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog22.FileOk
        Try
            Using writer22 As New System.IO.StreamWriter(SaveFileDialog22.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox11.Items.Count - 1
                    writer22.WriteLine(PictureListBox11.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog23 writes PictureListBox12, which is loaded back through OpenFileDialog41.
    ''' </summary>
    Private Sub SaveFileDialog23_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog23.FileOk
        Try
            Using writer23 As New System.IO.StreamWriter(SaveFileDialog23.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox12.Items.Count - 1
                    writer23.WriteLine(PictureListBox12.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub


    ''' <summary>
    ''' SaveFileDialog24 writes PictureListBox13, and OpenFileDialog42 loads it.
    ''' </summary>
    Private Sub SaveFileDialog24_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog24.FileOk
        Try
            Using writer24 As New System.IO.StreamWriter(SaveFileDialog24.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox13.Items.Count - 1
                    writer24.WriteLine(PictureListBox13.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog25 writes PictureListBox14, and OpenFileDialog43 loads it.
    ''' </summary>
    Private Sub SaveFileDialog25_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog25.FileOk
        Try
            Using writer25 As New System.IO.StreamWriter(SaveFileDialog25.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox14.Items.Count - 1
                    writer25.WriteLine(PictureListBox14.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog26 writes PictureListBox15, and OpenFileDialog44 loads it.
    ''' </summary>
    Private Sub SaveFileDialog26_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog26.FileOk
        Try
            Using writer26 As New System.IO.StreamWriter(SaveFileDialog26.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox15.Items.Count - 1
                    writer26.WriteLine(PictureListBox15.Items(j))
                Next

            End Using
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog27 writes PictureListBox16, the last list box, and OpenFileDialog45 loads it.
    ''' </summary>
    Private Sub SaveFileDialog27_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog27.FileOk
        Try
            Using writer27 As New System.IO.StreamWriter(SaveFileDialog27.FileName)
                Dim j As Integer

                For j = 0 To PictureListBox16.Items.Count - 1
                    writer27.WriteLine(PictureListBox16.Items(j))
                Next

            End Using
            ' The information icon on success and the critical icon on failure let the two
            ' bilingual messages be told apart at a glance.
            MsgBox("Saved" & vbCr & "Guardado", vbInformation)
        Catch ex As Exception
            MsgBox("Not saved" & vbCr & "No guardado" & vbCr & vbCr & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the chosen text file into PictureListBox1, adding to whatever it already holds, then
    ''' puts the final item count in PiclistboxLbQty1.
    ''' </summary>
    Private Sub OpenFileDialog30_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog30.FileOk
        Try

            Dim temp() As String
            ' The reader detects the encoding from a byte order mark and otherwise falls back to
            ' UTF-8, which matches what the save handlers write.
            Dim strIn As New IO.StreamReader(OpenFileDialog30.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            ' The whole file is read into one string before splitting, so memory use grows with
            ' file size. Close then releases the file before the list box is touched.
            strRead = strIn.ReadToEnd()
            strIn.Close()
            ' Splitting on a char array breaks at every CR and every LF separately, so a CR LF
            ' pair yields an empty string between them. Example: a CR LF b CR LF gives a, blank,
            ' b, blank, blank. The loop below removes the blanks.
            temp = strRead.Split(vbCrLf.ToCharArray)
            ' AddRange appends and keeps existing items, so loading the same file twice lists its
            ' lines twice.
            PictureListBox1.Items.AddRange(temp)

            strTest = ""
            ' The loop walks from the last index down because RemoveAt shifts every later item up
            ' one place, and going forward would skip the item right after each removal. Example
            ' with a, blank, b: i = 2 keeps b, i = 1 removes the blank, and i = 0 keeps a, leaving
            ' 2 items.
            For i = PictureListBox1.Items.Count - 1 To 0 Step -1
                ' Trim makes entries of only spaces or tabs count as blank too. The check covers
                ' every item in the list, including ones present before this load.
                If PictureListBox1.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox1.Items.RemoveAt(i)
                ElseIf PictureListBox1.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox1.Items.RemoveAt(i)
                End If
            Next
            ' Runs after filtering, so the label shows how many non-blank items remain. The
            ' Integer count is turned into text on assignment.
            PiclistboxLbQty1.Text = PictureListBox1.Items.Count
            ' Reached only if nothing threw. A missing or unreadable file sends control to the
            ' empty Catch, which leaves the list box and label as they were and shows no message.
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same load routine for PictureListBox2 and its count label, PiclistboxLbQty2.
    ''' </summary>
    Private Sub OpenFileDialog31_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog31.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog31.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            ' Lines ending in CR LF, as the save handlers write them, give one empty string per
            ' line break beside the text. Only the text entries survive the filter below.
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox2.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox2.Items.Count - 1 To 0 Step -1
                If PictureListBox2.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox2.Items.RemoveAt(i)
                ElseIf PictureListBox2.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox2.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty2.Text = PictureListBox2.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox3, the list SaveFileDialog12 writes. A save followed by this load
    ''' appends the same non-blank lines after any existing items.
    ''' </summary>
    Private Sub OpenFileDialog32_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog32.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog32.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            ' Closing here, before the list box work, frees the file, so SaveFileDialog12 can
            ' overwrite it straight away.
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox3.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox3.Items.Count - 1 To 0 Step -1
                If PictureListBox3.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox3.Items.RemoveAt(i)
                ElseIf PictureListBox3.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox3.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty3.Text = PictureListBox3.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox4, which SaveFileDialog13 saves, and updates PiclistboxLbQty4.
    ''' </summary>
    Private Sub OpenFileDialog33_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog33.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog33.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox4.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox4.Items.Count - 1 To 0 Step -1
                If PictureListBox4.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox4.Items.RemoveAt(i)
                ElseIf PictureListBox4.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox4.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty4.Text = PictureListBox4.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox5, which SaveFileDialog14 saves.
    ''' </summary>
    Private Sub OpenFileDialog34_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog34.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog34.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox5.Items.AddRange(temp)

            strTest = ""
            ' The start index is taken once when the loop begins. Removals happen at or above the
            ' current index, so the lower indices still to be visited stay valid.
            For i = PictureListBox5.Items.Count - 1 To 0 Step -1
                If PictureListBox5.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox5.Items.RemoveAt(i)
                ElseIf PictureListBox5.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox5.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty5.Text = PictureListBox5.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox6, which SaveFileDialog15 saves.
    ''' </summary>
    Private Sub OpenFileDialog35_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog35.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog35.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox6.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox6.Items.Count - 1 To 0 Step -1
                If PictureListBox6.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox6.Items.RemoveAt(i)
                ElseIf PictureListBox6.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox6.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty6.Text = PictureListBox6.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox7, which SaveFileDialog16 saves.
    ''' </summary>
    Private Sub OpenFileDialog36_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog36.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog36.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox7.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox7.Items.Count - 1 To 0 Step -1
                If PictureListBox7.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox7.Items.RemoveAt(i)
                ElseIf PictureListBox7.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox7.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty7.Text = PictureListBox7.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox8, which SaveFileDialog17 saves.
    ''' </summary>
    Private Sub OpenFileDialog37_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog37.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog37.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox8.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox8.Items.Count - 1 To 0 Step -1
                If PictureListBox8.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox8.Items.RemoveAt(i)
                ElseIf PictureListBox8.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox8.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty8.Text = PictureListBox8.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Loads into PictureListBox9, which SaveFileDialog20 saves.
    ''' </summary>
    Private Sub OpenFileDialog38_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog38.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog38.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox9.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox9.Items.Count - 1 To 0 Step -1
                If PictureListBox9.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox9.Items.RemoveAt(i)
                ElseIf PictureListBox9.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox9.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try


    End Sub


    ''' <summary>
    ''' Loads into PictureListBox10, which SaveFileDialog21 saves.
    ''' </summary>
    Private Sub OpenFileDialog39_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog39.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog39.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox10.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox10.Items.Count - 1 To 0 Step -1
                If PictureListBox10.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox10.Items.RemoveAt(i)
                ElseIf PictureListBox10.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox10.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty10.Text = PictureListBox10.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Loads into PictureListBox11, which SaveFileDialog22 saves.
    ''' </summary>
    Private Sub OpenFileDialog40_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog40.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog40.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox11.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox11.Items.Count - 1 To 0 Step -1
                If PictureListBox11.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox11.Items.RemoveAt(i)
                ElseIf PictureListBox11.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox11.Items.RemoveAt(i)
                End If

            Next
            ' A file with only blank lines adds nothing that survives the filter, so the label
            ' shows the same count the list box had before the load.
            PiclistboxLbQty11.Text = PictureListBox11.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Loads into PictureListBox12, which SaveFileDialog23 saves.
    ''' </summary>
    Private Sub OpenFileDialog41_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog41.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog41.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox12.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox12.Items.Count - 1 To 0 Step -1
                If PictureListBox12.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox12.Items.RemoveAt(i)
                ElseIf PictureListBox12.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox12.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty12.Text = PictureListBox12.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox13, which SaveFileDialog24 saves.
    ''' </summary>
    Private Sub OpenFileDialog42_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog42.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog42.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox13.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox13.Items.Count - 1 To 0 Step -1
                If PictureListBox13.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox13.Items.RemoveAt(i)
                ElseIf PictureListBox13.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox13.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty13.Text = PictureListBox13.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox14, which SaveFileDialog25 saves.
    ''' </summary>
    Private Sub OpenFileDialog43_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog43.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog43.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox14.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox14.Items.Count - 1 To 0 Step -1
                If PictureListBox14.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox14.Items.RemoveAt(i)
                ElseIf PictureListBox14.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox14.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty14.Text = PictureListBox14.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox15, which SaveFileDialog26 saves.
    ''' </summary>
    Private Sub OpenFileDialog44_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog44.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog44.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox15.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox15.Items.Count - 1 To 0 Step -1
                If PictureListBox15.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox15.Items.RemoveAt(i)
                ElseIf PictureListBox15.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox15.Items.RemoveAt(i)
                End If
            Next
            PiclistboxLbQty15.Text = PictureListBox15.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads into PictureListBox16, which SaveFileDialog27 saves, the last of the sixteen list box
    ''' and label pairs.
    ''' </summary>
    Private Sub OpenFileDialog45_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog45.FileOk
        Try

            Dim temp() As String
            Dim strIn As New IO.StreamReader(OpenFileDialog45.FileName)
            Dim strRead As String
            Dim i As Integer
            Dim strTest As String

            strRead = strIn.ReadToEnd()
            strIn.Close()
            temp = strRead.Split(vbCrLf.ToCharArray)
            PictureListBox16.Items.AddRange(temp)

            strTest = ""
            For i = PictureListBox16.Items.Count - 1 To 0 Step -1
                If PictureListBox16.Items(i).ToString.Trim.Length = 0 Then
                    PictureListBox16.Items.RemoveAt(i)
                ElseIf PictureListBox16.Items(i).ToString.IndexOf(strTest) <= -1 Then
                    PictureListBox16.Items.RemoveAt(i)
                End If
            Next
            ' Each loader writes only its own label, so the other PiclistboxLbQty labels keep
            ' their values.
            PiclistboxLbQty16.Text = PictureListBox16.Items.Count
            MessageBox.Show("Done" & vbCr & "Finalizado")
        Catch
        End Try
    End Sub

End Class

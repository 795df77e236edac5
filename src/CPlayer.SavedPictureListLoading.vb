' Loads saved picture lists from text files into fifteen list boxes, one entry per line. Each
' SavedPicListN button opens its own OpenFileDialog. When the user confirms a file, that dialog's
' FileOk handler runs before ShowDialog returns: it reads the whole file, splits it into lines,
' appends them to PictureListBoxN, drops blank entries and writes the new count into
' PiclistboxLbQtyN. Back in the click handler, the first item is selected if nothing is selected,
' and the count label is written again. Buttons and dialogs are paired by number: button and list
' N use dialog N+29, so list 2 uses OpenFileDialog31 and list 16 uses OpenFileDialog45.
Option Compare Text

Imports PELNELIA.LibSchedule
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Imaging


Partial Public Class CPlayer
    Inherits Form

    ''' <summary>
    ''' Shows OpenFileDialog31 for list 2. If the user picks a file, OpenFileDialog31_FileOk fills
    ''' the list while ShowDialog is still open, so the lines below already see the loaded items.
    ''' </summary>
    Private Sub SavedPicList2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList2.Click
        Try
            ' On Cancel, Reset returns the dialog's properties (FileName, Filter, InitialDirectory
            ' and the rest) to their defaults. After OK, they keep the last chosen file for the
            ' next opening.
            If OpenFileDialog31.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog31.Reset()
            End If

            ' SelectedIndex is an Integer, so the strings "-1" and "0" are converted to numbers.
            ' -1 means no selection, and 0 makes the first entry current. This also runs after
            ' Cancel, so a list filled earlier gets its first item selected even when no new file
            ' was loaded.
            If PictureListBox2.SelectedIndex = "-1" Then PictureListBox2.SelectedIndex = "0"
            ' Writing the count here as well as in FileOk keeps the label in step after a Cancel,
            ' when FileOk never ran.
            PiclistboxLbQty2.Text = CStr(PictureListBox2.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as SavedPicList2_Click, applied to list 3 and OpenFileDialog32 (3 + 29 = 32).
    ''' </summary>
    Private Sub SavedPicList3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList3.Click
        Try
            ' Cancel clears this dialog's settings through Reset. OK leaves them as the user
            ' chose.
            If OpenFileDialog32.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog32.Reset()
            End If

            ' The first entry is selected only when the list has no current selection, so an
            ' existing choice survives a reload.
            If PictureListBox3.SelectedIndex = "-1" Then PictureListBox3.SelectedIndex = "0"
            PiclistboxLbQty3.Text = CStr(PictureListBox3.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 4, paired with OpenFileDialog33 (4 + 29).
    ''' </summary>
    Private Sub SavedPicList4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList4.Click
        Try
            If OpenFileDialog33.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog33.Reset()
            End If

            ' Items loaded by OpenFileDialog33_FileOk are already in PictureListBox4 at this
            ' point, because FileOk fires before ShowDialog returns.
            If PictureListBox4.SelectedIndex = "-1" Then PictureListBox4.SelectedIndex = "0"
            PiclistboxLbQty4.Text = CStr(PictureListBox4.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 5 with OpenFileDialog34. The count label is refreshed whether the dialog
    ''' ended with OK or Cancel.
    ''' </summary>
    Private Sub SavedPicList5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList5.Click
        Try
            If OpenFileDialog34.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog34.Reset()
            End If

            If PictureListBox5.SelectedIndex = "-1" Then PictureListBox5.SelectedIndex = "0"
            PiclistboxLbQty5.Text = CStr(PictureListBox5.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 6 with OpenFileDialog35 (6 + 29).
    ''' </summary>
    Private Sub SavedPicList6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList6.Click
        Try
            If OpenFileDialog35.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog35.Reset()
            End If

            If PictureListBox6.SelectedIndex = "-1" Then PictureListBox6.SelectedIndex = "0"
            PiclistboxLbQty6.Text = CStr(PictureListBox6.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 7 with OpenFileDialog36. Any exception raised by the selection or label
    ''' update is caught and the handler simply returns.
    ''' </summary>
    Private Sub SavedPicList7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList7.Click
        Try
            If OpenFileDialog36.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog36.Reset()
            End If

            If PictureListBox7.SelectedIndex = "-1" Then PictureListBox7.SelectedIndex = "0"
            PiclistboxLbQty7.Text = CStr(PictureListBox7.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 8 with OpenFileDialog37 (8 + 29).
    ''' </summary>
    Private Sub SavedPicList8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList8.Click
        Try
            If OpenFileDialog37.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog37.Reset()
            End If

            If PictureListBox8.SelectedIndex = "-1" Then PictureListBox8.SelectedIndex = "0"
            PiclistboxLbQty8.Text = CStr(PictureListBox8.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 9 with OpenFileDialog38. The selection falls back to index 0 only when
    ''' SelectedIndex reads -1.
    ''' </summary>
    Private Sub SavedPicList9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList9.Click
        Try
            If OpenFileDialog38.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog38.Reset()
            End If

            If PictureListBox9.SelectedIndex = "-1" Then PictureListBox9.SelectedIndex = "0"
            PiclistboxLbQty9.Text = CStr(PictureListBox9.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 10 with OpenFileDialog39 (10 + 29).
    ''' </summary>
    Private Sub SavedPicList10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList10.Click
        Try
            If OpenFileDialog39.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog39.Reset()
            End If

            If PictureListBox10.SelectedIndex = "-1" Then PictureListBox10.SelectedIndex = "0"
            PiclistboxLbQty10.Text = CStr(PictureListBox10.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 11 with OpenFileDialog40. Cancel resets only OpenFileDialog40 and leaves
    ''' the other dialogs untouched.
    ''' </summary>
    Private Sub SavedPicList11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList11.Click
        Try
            If OpenFileDialog40.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog40.Reset()
            End If

            If PictureListBox11.SelectedIndex = "-1" Then PictureListBox11.SelectedIndex = "0"
            PiclistboxLbQty11.Text = CStr(PictureListBox11.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 12 with OpenFileDialog41 (12 + 29).
    ''' </summary>
    Private Sub SavedPicList12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList12.Click
        Try
            If OpenFileDialog41.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog41.Reset()
            End If

            If PictureListBox12.SelectedIndex = "-1" Then PictureListBox12.SelectedIndex = "0"
            PiclistboxLbQty12.Text = CStr(PictureListBox12.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 13 with OpenFileDialog42.
    ''' </summary>
    Private Sub SavedPicList13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList13.Click
        Try
            If OpenFileDialog42.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog42.Reset()
            End If

            If PictureListBox13.SelectedIndex = "-1" Then PictureListBox13.SelectedIndex = "0"
            PiclistboxLbQty13.Text = CStr(PictureListBox13.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 14 with OpenFileDialog43 (14 + 29).
    ''' </summary>
    Private Sub SavedPicList14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList14.Click
        Try
            If OpenFileDialog43.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog43.Reset()
            End If

            If PictureListBox14.SelectedIndex = "-1" Then PictureListBox14.SelectedIndex = "0"
            PiclistboxLbQty14.Text = CStr(PictureListBox14.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for list 15 with OpenFileDialog44.
    ''' </summary>
    Private Sub SavedPicList15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList15.Click
        Try
            If OpenFileDialog44.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog44.Reset()
            End If

            If PictureListBox15.SelectedIndex = "-1" Then PictureListBox15.SelectedIndex = "0"
            PiclistboxLbQty15.Text = CStr(PictureListBox15.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for the last pair: list 16 with OpenFileDialog45 (16 + 29 = 45).
    ''' </summary>
    Private Sub SavedPicList16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList16.Click
        Try
            If OpenFileDialog45.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog45.Reset()
            End If

            If PictureListBox16.SelectedIndex = "-1" Then PictureListBox16.SelectedIndex = "0"
            PiclistboxLbQty16.Text = CStr(PictureListBox16.Items.Count)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs when the user confirms a file in OpenFileDialog31. It turns the file's text into
    ''' entries of PictureListBox2, one per non-blank line, and updates the count label that
    ''' SavedPicList2_Click reads back afterwards.
    ''' </summary>
    Private Sub OpenFileDialog31_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog31.FileOk
        Try

            Dim itemarray() As String
            ' StreamReader uses a byte order mark if there is one and otherwise reads UTF-8. If
            ' the file can't be opened or read, the exception is caught below before AddRange
            ' runs, so the list keeps its previous contents.
            Dim sr As New StreamReader(OpenFileDialog31.FileName)
            ' The whole file is read into one string before splitting. An empty file gives "",
            ' which Split turns into a single empty piece; the loop removes it, so the count stays
            ' the same.
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            ' Splits on carriage return and on line feed. For the CRLF text "a.jpg", CR, LF,
            ' "b.jpg", CR, LF, the pieces are "a.jpg", "", "b.jpg", "" and "".
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            ' Lines are appended after whatever the list already holds; nothing is cleared.
            ' Loading the same file twice therefore doubles its entries, and duplicate lines are
            ' kept.
            PictureListBox2.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox2.Items.Count - 1) To 0 Step -1
                ' Counting down keeps RemoveAt from shifting items not yet visited. Trim makes a
                ' whitespace-only line count as blank, so the example above keeps 2 items. The
                ' whole list is scanned, so blanks that were already present are removed as well.
                If PictureListBox2.Items(f).ToString.Trim().Length = 0 Then
                    ' Trim is used only for the blank test. A kept line such as " a.jpg " is
                    ' stored with its spaces.
                    PictureListBox2.Items.RemoveAt(f)
                ElseIf PictureListBox2.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox2.Items.RemoveAt(f)
                End If
            Next
            ' Example: a list with 3 items plus a CRLF file holding "a.jpg" and "b.jpg" ends with
            ' 5 items, and "5" is shown.
            PiclistboxLbQty2.Text = CStr(PictureListBox2.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the file chosen in OpenFileDialog32 into PictureListBox3, using the same read, split
    ''' and blank-removal steps as OpenFileDialog31_FileOk.
    ''' </summary>
    Private Sub OpenFileDialog32_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog32.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog32.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            ' A file with bare LF endings, such as "a.jpg", LF, "b.jpg", splits into just "a.jpg"
            ' and "b.jpg". Only CRLF pairs or a trailing line break create empty pieces for the
            ' loop to remove.
            itemarray = gg.Split(BIt)
            PictureListBox3.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox3.Items.Count - 1) To 0 Step -1
                If PictureListBox3.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox3.Items.RemoveAt(f)
                ElseIf PictureListBox3.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox3.Items.RemoveAt(f)
                End If
            Next
            ' The label shows the list's total after cleanup, not the number of lines just read.
            PiclistboxLbQty3.Text = CStr(PictureListBox3.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog33's file into PictureListBox4, appending its non-blank lines and
    ''' updating PiclistboxLbQty4.
    ''' </summary>
    Private Sub OpenFileDialog33_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog33.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog33.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            ' Both CR and LF are separators, so CRLF, LF-only and CR-only files all yield one
            ' entry per line once blanks are removed.
            itemarray = gg.Split(BIt)
            PictureListBox4.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox4.Items.Count - 1) To 0 Step -1
                If PictureListBox4.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox4.Items.RemoveAt(f)
                ElseIf PictureListBox4.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox4.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty4.Text = CStr(PictureListBox4.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog34's file into PictureListBox5 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog34_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog34.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog34.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox5.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox5.Items.Count - 1) To 0 Step -1
                ' The loop counts down from the last index to 0, so each removal only shifts
                ' entries that were already checked.
                If PictureListBox5.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox5.Items.RemoveAt(f)
                ElseIf PictureListBox5.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox5.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty5.Text = CStr(PictureListBox5.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog35's file into PictureListBox6 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog35_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog35.FileOk
        Try

            Dim itemarray() As String
            ' The reader is closed before the list is changed, so the file isn't held open while
            ' items are added.
            Dim sr As New StreamReader(OpenFileDialog35.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox6.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox6.Items.Count - 1) To 0 Step -1
                If PictureListBox6.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox6.Items.RemoveAt(f)
                ElseIf PictureListBox6.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox6.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty6.Text = CStr(PictureListBox6.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog36's file into PictureListBox7 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog36_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog36.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog36.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            ' AddRange inserts the pieces in file order, after any existing entries.
            PictureListBox7.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox7.Items.Count - 1) To 0 Step -1
                If PictureListBox7.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox7.Items.RemoveAt(f)
                ElseIf PictureListBox7.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox7.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty7.Text = CStr(PictureListBox7.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog37's file into PictureListBox8 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog37_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog37.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog37.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox8.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox8.Items.Count - 1) To 0 Step -1
                ' A line holding only spaces or tabs counts as blank and is removed like an empty
                ' one.
                If PictureListBox8.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox8.Items.RemoveAt(f)
                ElseIf PictureListBox8.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox8.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty8.Text = CStr(PictureListBox8.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog38's file into PictureListBox9 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog38_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog38.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog38.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox9.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox9.Items.Count - 1) To 0 Step -1
                If PictureListBox9.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox9.Items.RemoveAt(f)
                ElseIf PictureListBox9.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox9.Items.RemoveAt(f)
                End If
            Next
            ' This label is written again by SavedPicList9_Click once the dialog closes.
            PiclistboxLbQty9.Text = CStr(PictureListBox9.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog39's file into PictureListBox10 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog39_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog39.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog39.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            ' Entries are stored as plain strings exactly as read, so any path text in the file
            ' goes into the list unchanged.
            PictureListBox10.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox10.Items.Count - 1) To 0 Step -1
                If PictureListBox10.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox10.Items.RemoveAt(f)
                ElseIf PictureListBox10.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox10.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty10.Text = CStr(PictureListBox10.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog40's file into PictureListBox11 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog40_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog40.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog40.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox11.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox11.Items.Count - 1) To 0 Step -1
                ' Blank entries already in the list before this load are removed here too, since
                ' the loop covers every index.
                If PictureListBox11.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox11.Items.RemoveAt(f)
                ElseIf PictureListBox11.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox11.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty11.Text = CStr(PictureListBox11.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog41's file into PictureListBox12 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog41_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog41.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog41.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            ' Example: "x.png", CR, LF, CR, LF, "y.png" gives "x.png", "", "", "", "y.png". The
            ' loop removes the three empty pieces, leaving 2 entries.
            itemarray = gg.Split(BIt)
            PictureListBox12.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox12.Items.Count - 1) To 0 Step -1
                If PictureListBox12.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox12.Items.RemoveAt(f)
                ElseIf PictureListBox12.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox12.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty12.Text = CStr(PictureListBox12.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog42's file into PictureListBox13 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog42_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog42.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog42.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox13.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox13.Items.Count - 1) To 0 Step -1
                If PictureListBox13.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox13.Items.RemoveAt(f)
                ElseIf PictureListBox13.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox13.Items.RemoveAt(f)
                End If
            Next
            ' The count is set only if every earlier step succeeded. After an exception, the label
            ' keeps its old value until the click handler writes it.
            PiclistboxLbQty13.Text = CStr(PictureListBox13.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog43's file into PictureListBox14 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog43_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog43.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog43.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            ' Nothing is checked about whether a line names an existing file. Every non-blank line
            ' becomes an entry.
            PictureListBox14.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox14.Items.Count - 1) To 0 Step -1
                If PictureListBox14.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox14.Items.RemoveAt(f)
                ElseIf PictureListBox14.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox14.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty14.Text = CStr(PictureListBox14.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog44's file into PictureListBox15 in the same way.
    ''' </summary>
    Private Sub OpenFileDialog44_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog44.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog44.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox15.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox15.Items.Count - 1) To 0 Step -1
                ' Removing by index is safe while counting down, because index f is always within
                ' the current item count.
                If PictureListBox15.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox15.Items.RemoveAt(f)
                ElseIf PictureListBox15.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox15.Items.RemoveAt(f)
                End If
            Next
            PiclistboxLbQty15.Text = CStr(PictureListBox15.Items.Count)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads OpenFileDialog45's file into PictureListBox16, the last of the fifteen lists, in the
    ''' same way.
    ''' </summary>
    Private Sub OpenFileDialog45_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog45.FileOk
        Try

            Dim itemarray() As String
            Dim sr As New StreamReader(OpenFileDialog45.FileName)
            Dim gg As String = sr.ReadToEnd()
            sr.Close()
            Dim spl As String
            Dim f As Integer
            Dim BIt() As Char = {Chr(13), Chr(10)}
            itemarray = gg.Split(BIt)
            PictureListBox16.Items.AddRange(itemarray)
            spl = ""
            ' remove empty items
            For f = (PictureListBox16.Items.Count - 1) To 0 Step -1
                If PictureListBox16.Items(f).ToString.Trim().Length = 0 Then
                    PictureListBox16.Items.RemoveAt(f)
                ElseIf PictureListBox16.Items(f).ToString.IndexOf(spl) <= -1 Then
                    PictureListBox16.Items.RemoveAt(f)
                End If
            Next
            ' After this handler returns, ShowDialog in SavedPicList16_Click returns OK and that
            ' handler selects the first entry if none is selected.
            PiclistboxLbQty16.Text = CStr(PictureListBox16.Items.Count)

        Catch ex As Exception
        End Try
    End Sub



End Class

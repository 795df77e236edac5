' Manages sixteen file-path lists that feed eight picture frames: list n and list n+8 both show
' their selected path in PictureBox n, so the two halves act as two sets over the same frames.
' Paths enter a list through the shared multi-select OpenFileDialog1 or by dropping files, and
' leave one at a time through the matching remove button. After every change the list's count
' label PiclistboxLbQty n is rewritten, and if nothing was selected, item 0 is selected so its
' picture loads through SelectedIndexChanged. Other handlers pick a list font, switch a list
' between a compact and a normal size, and enable each set's selector checkboxes. Further handlers
' start per-frame timers that undock each frame and give it a random size at a period read in
' seconds from PicListTime n. Every handler wraps its body in Try and discards exceptions, so a
' failing step ends that handler with the controls as they were at that point.
Imports System.Security.Cryptography
Imports System.Threading.Thread
Imports AxShockwaveFlashObjects
Imports System.Globalization.CultureInfo

Partial Public Class collage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends every file picked in OpenFileDialog1 to PictureListBox1 in the order the dialog
    ''' returns them, with no duplicate check, so picking the same file on two clicks leaves two
    ''' identical entries; its selection shows in PictureBox1.
    ''' </summary>
    Private Sub PicSeladd1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd1.Click
        Try
            ' The dialog is shared by all sixteen add buttons and is Reset after a cancel, so
            ' title, filter and Multiselect are set again on every click rather than once at
            ' startup.
            OpenFileDialog1.Title = "Pelnelia"
            ' The pattern accepts any extension; nothing here checks that a path is an image, so a
            ' non-image path is only rejected later, when Image.FromFile throws in the
            ' SelectedIndexChanged handler and the frame keeps its old picture.
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            ' On Cancel, Reset returns the dialog's properties to their defaults and the list is
            ' left as it was; the count label is not rewritten on this path.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                ' FileNames holds the full path of each selected file; with Multiselect on,
                ' choosing three files adds three items in one pass.
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox1.Items.Add(file)
                Next
                ' SelectedIndex is an Integer and the string literal is converted for the
                ' comparison, so this is true only when nothing is selected; an existing selection
                ' is kept when more files are added.
                If PictureListBox1.SelectedIndex = "-1" Then
                    ' Selecting index 0 raises SelectedIndexChanged, which loads the first path
                    ' into PictureBox1; the list cannot be empty here because an OK result means
                    ' the loop above added at least one path.
                    PictureListBox1.SelectedIndex = "0"
                End If
                ' The count is converted to text for the label, e.g. four earlier paths plus three
                ' new ones give "7".
                PiclistboxLbQty1.Text = PictureListBox1.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the first add button, but paths go to PictureListBox2 and the count to
    ''' PiclistboxLbQty2; the auto-selection shows the first path in PictureBox2.
    ''' </summary>
    Private Sub PicSeladd2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd2.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            ' Cancel resets the shared dialog and leaves PictureListBox2 and its count label
            ' unchanged.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox2.Items.Add(file)
                Next
                ' Only an unselected list gets index 0, so adding files to a list that already
                ' shows a picture does not replace that picture.
                If PictureListBox2.SelectedIndex = "-1" Then
                    PictureListBox2.SelectedIndex = "0"
                End If
                PiclistboxLbQty2.Text = PictureListBox2.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox3; its selection feeds PictureBox3, which it shares
    ''' with PictureListBox11.
    ''' </summary>
    Private Sub PicSeladd3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd3.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox3.Items.Add(file)
                Next
                ' Picking 2 files into an empty PictureListBox3 gives index 0, the first of the
                ' two, and a label of "2".
                If PictureListBox3.SelectedIndex = "-1" Then
                    PictureListBox3.SelectedIndex = "0"
                End If
                PiclistboxLbQty3.Text = PictureListBox3.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox4, the list that with PictureListBox12 feeds
    ''' PictureBox4.
    ''' </summary>
    Private Sub PicSeladd4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd4.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox4.Items.Add(file)
                Next
                If PictureListBox4.SelectedIndex = "-1" Then
                    PictureListBox4.SelectedIndex = "0"
                End If
                ' The label always shows the total after the append, not the number just added: 5
                ' old plus 1 new reads "6".
                PiclistboxLbQty4.Text = PictureListBox4.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox5, whose selection shows in PictureBox5 together with
    ''' PictureListBox13.
    ''' </summary>
    Private Sub PicSeladd5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd5.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox5.Items.Add(file)
                Next
                If PictureListBox5.SelectedIndex = "-1" Then
                    PictureListBox5.SelectedIndex = "0"
                End If
                PiclistboxLbQty5.Text = PictureListBox5.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox6; PictureBox6 shows whichever of this list and
    ''' PictureListBox14 changed selection last.
    ''' </summary>
    Private Sub PicSeladd6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd6.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox6.Items.Add(file)
                Next
                If PictureListBox6.SelectedIndex = "-1" Then
                    PictureListBox6.SelectedIndex = "0"
                End If
                PiclistboxLbQty6.Text = PictureListBox6.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox7, paired with PictureListBox15 on PictureBox7.
    ''' </summary>
    Private Sub PicSeladd7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd7.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox7.Items.Add(file)
                Next
                If PictureListBox7.SelectedIndex = "-1" Then
                    PictureListBox7.SelectedIndex = "0"
                End If
                PiclistboxLbQty7.Text = PictureListBox7.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox8, the last list of the first set; it shares
    ''' PictureBox8 with PictureListBox16.
    ''' </summary>
    Private Sub PicSeladd8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd8.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox8.Items.Add(file)
                Next
                If PictureListBox8.SelectedIndex = "-1" Then
                    PictureListBox8.SelectedIndex = "0"
                End If
                PiclistboxLbQty8.Text = PictureListBox8.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox9, the first list of the second set; its selection
    ''' also loads into PictureBox1, replacing whatever list 1 showed there.
    ''' </summary>
    Private Sub PicSeladd9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd9.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox9.Items.Add(file)
                Next
                ' When PictureListBox9 gets index 0 here, PictureBox1 switches to this list's
                ' first path even if PictureListBox1 still has its own selection.
                If PictureListBox9.SelectedIndex = "-1" Then
                    PictureListBox9.SelectedIndex = "0"
                End If
                PiclistboxLbQty9.Text = PictureListBox9.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox10, which drives PictureBox2 together with
    ''' PictureListBox2.
    ''' </summary>
    Private Sub PicSeladd10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd10.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox10.Items.Add(file)
                Next
                If PictureListBox10.SelectedIndex = "-1" Then
                    PictureListBox10.SelectedIndex = "0"
                End If
                PiclistboxLbQty10.Text = PictureListBox10.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox11, shown in PictureBox3 alongside PictureListBox3.
    ''' </summary>
    Private Sub PicSeladd11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd11.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox11.Items.Add(file)
                Next
                If PictureListBox11.SelectedIndex = "-1" Then
                    PictureListBox11.SelectedIndex = "0"
                End If
                PiclistboxLbQty11.Text = PictureListBox11.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox12, shown in PictureBox4 alongside PictureListBox4.
    ''' </summary>
    Private Sub PicSeladd12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd12.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox12.Items.Add(file)
                Next
                If PictureListBox12.SelectedIndex = "-1" Then
                    PictureListBox12.SelectedIndex = "0"
                End If
                PiclistboxLbQty12.Text = PictureListBox12.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox13, shown in PictureBox5 alongside PictureListBox5.
    ''' </summary>
    Private Sub PicSeladd13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd13.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox13.Items.Add(file)
                Next
                If PictureListBox13.SelectedIndex = "-1" Then
                    PictureListBox13.SelectedIndex = "0"
                End If
                PiclistboxLbQty13.Text = PictureListBox13.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox14, shown in PictureBox6 alongside PictureListBox6.
    ''' </summary>
    Private Sub PicSeladd14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd14.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox14.Items.Add(file)
                Next
                If PictureListBox14.SelectedIndex = "-1" Then
                    PictureListBox14.SelectedIndex = "0"
                End If
                PiclistboxLbQty14.Text = PictureListBox14.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox15, shown in PictureBox7 alongside PictureListBox7.
    ''' </summary>
    Private Sub PicSeladd15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd15.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox15.Items.Add(file)
                Next
                If PictureListBox15.SelectedIndex = "-1" Then
                    PictureListBox15.SelectedIndex = "0"
                End If
                PiclistboxLbQty15.Text = PictureListBox15.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked paths to PictureListBox16, the last list of the second set, shown in
    ''' PictureBox8 alongside PictureListBox8.
    ''' </summary>
    Private Sub PicSeladd16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd16.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    PictureListBox16.Items.Add(file)
                Next
                If PictureListBox16.SelectedIndex = "-1" Then
                    PictureListBox16.SelectedIndex = "0"
                End If
                ' Count label 16 is the last one kept in step by the add buttons; each list has
                ' its own label, PiclistboxLbQty1 to PiclistboxLbQty16.
                PiclistboxLbQty16.Text = PictureListBox16.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes only the currently selected path from PictureListBox1; with nothing selected (index
    ''' -1) the guard skips the removal and the label is rewritten with the unchanged count.
    ''' </summary>
    Private Sub PicSelSubtr1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr1.Click
        Try
            ' RemoveAt shifts later items down by one, so removing index 2 of 5 items moves the
            ' old index 3 to index 2 and leaves 4 items; the frame's picture is not cleared here.
            If PictureListBox1.SelectedIndex >= 0 Then PictureListBox1.Items.RemoveAt(PictureListBox1.SelectedIndex)
            ' The label is refreshed whether or not anything was removed, keeping it equal to
            ' Items.Count, e.g. "4" after the example above.
            PiclistboxLbQty1.Text = PictureListBox1.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox2 and refreshes PiclistboxLbQty2; an unselected
    ''' list is left as it is.
    ''' </summary>
    Private Sub PicSelSubtr2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr2.Click
        Try
            If PictureListBox2.SelectedIndex >= 0 Then PictureListBox2.Items.RemoveAt(PictureListBox2.SelectedIndex)
            PiclistboxLbQty2.Text = PictureListBox2.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox3; removing the only item leaves a count of
    ''' "0".
    ''' </summary>
    Private Sub PicSelSubtr3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr3.Click
        Try
            If PictureListBox3.SelectedIndex >= 0 Then PictureListBox3.Items.RemoveAt(PictureListBox3.SelectedIndex)
            PiclistboxLbQty3.Text = PictureListBox3.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox4 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr4.Click
        Try
            If PictureListBox4.SelectedIndex >= 0 Then PictureListBox4.Items.RemoveAt(PictureListBox4.SelectedIndex)
            PiclistboxLbQty4.Text = PictureListBox4.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox5 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr5.Click
        Try
            If PictureListBox5.SelectedIndex >= 0 Then PictureListBox5.Items.RemoveAt(PictureListBox5.SelectedIndex)
            PiclistboxLbQty5.Text = PictureListBox5.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox6 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr6.Click
        Try
            If PictureListBox6.SelectedIndex >= 0 Then PictureListBox6.Items.RemoveAt(PictureListBox6.SelectedIndex)
            PiclistboxLbQty6.Text = PictureListBox6.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox7 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr7.Click
        Try
            If PictureListBox7.SelectedIndex >= 0 Then PictureListBox7.Items.RemoveAt(PictureListBox7.SelectedIndex)
            PiclistboxLbQty7.Text = PictureListBox7.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox8 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr8.Click
        Try
            If PictureListBox8.SelectedIndex >= 0 Then PictureListBox8.Items.RemoveAt(PictureListBox8.SelectedIndex)
            PiclistboxLbQty8.Text = PictureListBox8.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox9, the first list of the second set, and
    ''' refreshes PiclistboxLbQty9.
    ''' </summary>
    Private Sub PicSelSubtr9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr9.Click
        Try
            If PictureListBox9.SelectedIndex >= 0 Then PictureListBox9.Items.RemoveAt(PictureListBox9.SelectedIndex)
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox10 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr10.Click
        Try
            If PictureListBox10.SelectedIndex >= 0 Then PictureListBox10.Items.RemoveAt(PictureListBox10.SelectedIndex)
            PiclistboxLbQty10.Text = PictureListBox10.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox11 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr11.Click
        Try
            If PictureListBox11.SelectedIndex >= 0 Then PictureListBox11.Items.RemoveAt(PictureListBox11.SelectedIndex)
            PiclistboxLbQty11.Text = PictureListBox11.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox12 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr12.Click
        Try
            If PictureListBox12.SelectedIndex >= 0 Then PictureListBox12.Items.RemoveAt(PictureListBox12.SelectedIndex)
            PiclistboxLbQty12.Text = PictureListBox12.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox13 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr13.Click
        Try
            If PictureListBox13.SelectedIndex >= 0 Then PictureListBox13.Items.RemoveAt(PictureListBox13.SelectedIndex)
            PiclistboxLbQty13.Text = PictureListBox13.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox14 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr14.Click
        Try
            If PictureListBox14.SelectedIndex >= 0 Then PictureListBox14.Items.RemoveAt(PictureListBox14.SelectedIndex)
            PiclistboxLbQty14.Text = PictureListBox14.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox15 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr15.Click
        Try
            If PictureListBox15.SelectedIndex >= 0 Then PictureListBox15.Items.RemoveAt(PictureListBox15.SelectedIndex)
            PiclistboxLbQty15.Text = PictureListBox15.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected path from PictureListBox16 and refreshes its count.
    ''' </summary>
    Private Sub PicSelSubtr16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSubtr16.Click
        Try
            If PictureListBox16.SelectedIndex >= 0 Then PictureListBox16.Items.RemoveAt(PictureListBox16.SelectedIndex)
            PiclistboxLbQty16.Text = PictureListBox16.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies a font chosen in the shared FontDialog1 to PictureListBox1 only; every other list
    ''' keeps its own font.
    ''' </summary>
    Private Sub PicListFont1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont1.Click
        Try
            ' Cancel resets the dialog, so the next font button opened from any list starts from
            ' the dialog's default font instead of the last choice.
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                ' On OK the list takes the dialog's Font as is; the dialog is not reset on this
                ' path, so the next font button opens showing this choice.
                PictureListBox1.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox2 from the shared dialog; a cancel changes nothing on the
    ''' list.
    ''' </summary>
    Private Sub PicListFont2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont2.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox2.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox3 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont3.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox3.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox4 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont4.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox4.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox5 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont5.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox5.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox6 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont6.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox6.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox7 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont7.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox7.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox8 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont8.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox8.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox9 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont9.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox9.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox10 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont10.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox10.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox11 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont11.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox11.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox12 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont12.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox12.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox13 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont13.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox13.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox14 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont14.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox14.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox15 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont15.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox15.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of PictureListBox16 from the shared dialog.
    ''' </summary>
    Private Sub PicListFont16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont16.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            Else
                PictureListBox16.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Switches PictureListBox1 to its compact 200 by 28 size; hiding this button and showing
    ''' PicBoxNormal1 makes the pair alternate, so the only next action is to restore the list.
    ''' </summary>
    Private Sub PicReduc1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc1.Click
        Try
            PicReduc1.Visible = False
            PicBoxNormal1.Visible = True
            ' The size is fixed, not scaled from the current one, so pressing the button after a
            ' font change still gives 200 by 28.
            PictureListBox1.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox2 to 200 by 28 and swaps to its restore button PicBoxNormal2.
    ''' </summary>
    Private Sub PicReduc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc2.Click
        Try
            PicReduc2.Visible = False
            PicBoxNormal2.Visible = True
            PictureListBox2.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox3 to 200 by 28 and swaps to PicBoxNormal3.
    ''' </summary>
    Private Sub PicReduc3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc3.Click
        Try
            PicReduc3.Visible = False
            PicBoxNormal3.Visible = True
            PictureListBox3.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox4 to 200 by 28 and swaps to PicBoxNormal4.
    ''' </summary>
    Private Sub PicReduc4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc4.Click
        Try
            PicReduc4.Visible = False
            PicBoxNormal4.Visible = True
            PictureListBox4.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox5 to 200 by 28 and swaps to PicBoxNormal5.
    ''' </summary>
    Private Sub PicReduc5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc5.Click
        Try
            PicReduc5.Visible = False
            PicBoxNormal5.Visible = True
            PictureListBox5.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox6 to 200 by 28 and swaps to PicBoxNormal6.
    ''' </summary>
    Private Sub PicReduc6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc6.Click
        Try
            PicReduc6.Visible = False
            PicBoxNormal6.Visible = True
            PictureListBox6.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox7 to 200 by 28 and swaps to PicBoxNormal7.
    ''' </summary>
    Private Sub PicReduc7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc7.Click
        Try
            PicReduc7.Visible = False
            PicBoxNormal7.Visible = True
            PictureListBox7.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox8 to 200 by 28 and swaps to PicBoxNormal8.
    ''' </summary>
    Private Sub PicReduc8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc8.Click
        Try
            PicReduc8.Visible = False
            PicBoxNormal8.Visible = True
            PictureListBox8.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox9 to 200 by 28 and swaps to PicBoxNormal9.
    ''' </summary>
    Private Sub PicReduc9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc9.Click
        Try
            PicReduc9.Visible = False
            PicBoxNormal9.Visible = True
            PictureListBox9.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox10 to 200 by 28 and swaps to PicBoxNormal10.
    ''' </summary>
    Private Sub PicReduc10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc10.Click
        Try
            PicReduc10.Visible = False
            PicBoxNormal10.Visible = True
            PictureListBox10.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox11 to 200 by 28 and swaps to PicBoxNormal11.
    ''' </summary>
    Private Sub PicReduc11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc11.Click
        Try
            PicReduc11.Visible = False
            PicBoxNormal11.Visible = True
            PictureListBox11.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox12 to 200 by 28 and swaps to PicBoxNormal12.
    ''' </summary>
    Private Sub PicReduc12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc12.Click
        Try
            PicReduc12.Visible = False
            PicBoxNormal12.Visible = True
            PictureListBox12.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox13 to 200 by 28 and swaps to PicBoxNormal13.
    ''' </summary>
    Private Sub PicReduc13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc13.Click
        Try
            PicReduc13.Visible = False
            PicBoxNormal13.Visible = True
            PictureListBox13.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox14 to 200 by 28 and swaps to PicBoxNormal14.
    ''' </summary>
    Private Sub PicReduc14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc14.Click
        Try
            PicReduc14.Visible = False
            PicBoxNormal14.Visible = True
            PictureListBox14.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox15 to 200 by 28 and swaps to PicBoxNormal15.
    ''' </summary>
    Private Sub PicReduc15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc15.Click
        Try
            PicReduc15.Visible = False
            PicBoxNormal15.Visible = True
            PictureListBox15.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compacts PictureListBox16 to 200 by 28 and swaps to PicBoxNormal16.
    ''' </summary>
    Private Sub PicReduc16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc16.Click
        Try
            PicReduc16.Visible = False
            PicBoxNormal16.Visible = True
            PictureListBox16.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Undoes PicReduc1: brings back the 330 by 41 size and swaps the two buttons' visibility back,
    ''' so the compact button is offered again.
    ''' </summary>
    Private Sub PicBoxNormal1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal1.Click
        Try
            PicReduc1.Visible = True
            PicBoxNormal1.Visible = False
            ' 330 by 41 is a fixed size, so any size the list had before it was compacted is not
            ' remembered.
            PictureListBox1.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox2 to 330 by 41 and shows PicReduc2 again.
    ''' </summary>
    Private Sub PicBoxNormal2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal2.Click
        Try
            PicReduc2.Visible = True
            PicBoxNormal2.Visible = False
            PictureListBox2.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox3 to 330 by 41 and shows PicReduc3 again.
    ''' </summary>
    Private Sub PicBoxNormal3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal3.Click
        Try
            PicReduc3.Visible = True
            PicBoxNormal3.Visible = False
            PictureListBox3.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox4 to 330 by 41 and shows PicReduc4 again.
    ''' </summary>
    Private Sub PicBoxNormal4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal4.Click
        Try
            PicReduc4.Visible = True
            PicBoxNormal4.Visible = False
            PictureListBox4.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox5 to 330 by 41 and shows PicReduc5 again.
    ''' </summary>
    Private Sub PicBoxNormal5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal5.Click
        Try
            PicReduc5.Visible = True
            PicBoxNormal5.Visible = False
            PictureListBox5.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox6 to 330 by 41 and shows PicReduc6 again.
    ''' </summary>
    Private Sub PicBoxNormal6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal6.Click
        Try
            PicReduc6.Visible = True
            PicBoxNormal6.Visible = False
            PictureListBox6.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox7 to 330 by 41 and shows PicReduc7 again.
    ''' </summary>
    Private Sub PicBoxNormal7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal7.Click
        Try
            PicReduc7.Visible = True
            PicBoxNormal7.Visible = False
            PictureListBox7.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox8 to 330 by 41 and shows PicReduc8 again.
    ''' </summary>
    Private Sub PicBoxNormal8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal8.Click
        Try
            PicReduc8.Visible = True
            PicBoxNormal8.Visible = False
            PictureListBox8.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox9 to 330 by 41 and shows PicReduc9 again.
    ''' </summary>
    Private Sub PicBoxNormal9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal9.Click
        Try
            PicReduc9.Visible = True
            PicBoxNormal9.Visible = False
            PictureListBox9.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox10 to 330 by 41 and shows PicReduc10 again.
    ''' </summary>
    Private Sub PicBoxNormal10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal10.Click
        Try
            PicReduc10.Visible = True
            PicBoxNormal10.Visible = False
            PictureListBox10.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox11 to 330 by 41 and shows PicReduc11 again.
    ''' </summary>
    Private Sub PicBoxNormal11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal11.Click
        Try
            PicReduc11.Visible = True
            PicBoxNormal11.Visible = False
            PictureListBox11.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox12 to 330 by 41 and shows PicReduc12 again.
    ''' </summary>
    Private Sub PicBoxNormal12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal12.Click
        Try
            PicReduc12.Visible = True
            PicBoxNormal12.Visible = False
            PictureListBox12.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox13 to 330 by 41 and shows PicReduc13 again.
    ''' </summary>
    Private Sub PicBoxNormal13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal13.Click
        Try
            PicReduc13.Visible = True
            PicBoxNormal13.Visible = False
            PictureListBox13.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox14 to 330 by 41 and shows PicReduc14 again.
    ''' </summary>
    Private Sub PicBoxNormal14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal14.Click
        Try
            PicReduc14.Visible = True
            PicBoxNormal14.Visible = False
            PictureListBox14.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox15 to 330 by 41 and shows PicReduc15 again.
    ''' </summary>
    Private Sub PicBoxNormal15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal15.Click
        Try
            PicReduc15.Visible = True
            PicBoxNormal15.Visible = False
            PictureListBox15.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores PictureListBox16 to 330 by 41 and shows PicReduc16 again.
    ''' </summary>
    Private Sub PicBoxNormal16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal16.Click
        Try
            PicReduc16.Visible = True
            PicBoxNormal16.Visible = False
            PictureListBox16.Size = New System.Drawing.Size(330, 41)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens OpenFileDialog30, the dialog paired with list 1 (lists 1 to 16 use dialogs 30 to 45 in
    ''' order); this handler adds no paths itself and only normalizes the selection and the count
    ''' once the dialog closes.
    ''' </summary>
    Private Sub SavedPicList1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList1.Click
        Try
            ' Unlike the add buttons there is no Exit Sub on Cancel, so the selection and count
            ' steps below run after either button.
            If OpenFileDialog30.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog30.Reset()
            End If
            ' If PictureListBox1 is still empty here, selecting index 0 throws, the catch ends the
            ' handler, and the count label keeps its previous text.
            If PictureListBox1.SelectedIndex = "-1" Then
                PictureListBox1.SelectedIndex = "0"
            End If
            ' With a non-empty list the label ends equal to Items.Count, the same rule every add
            ' and remove handler keeps.
            PiclistboxLbQty1.Text = PictureListBox1.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 31 serves list 2; after it closes, list 2 gets index 0 if unselected and
    ''' PiclistboxLbQty2 is refreshed.
    ''' </summary>
    Private Sub SavedPicList2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList2.Click
        Try
            If OpenFileDialog31.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog31.Reset()
            End If
            If PictureListBox2.SelectedIndex = "-1" Then
                PictureListBox2.SelectedIndex = "0"
            End If
            PiclistboxLbQty2.Text = PictureListBox2.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 32 serves list 3, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList3.Click
        Try
            If OpenFileDialog32.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog32.Reset()
            End If
            If PictureListBox3.SelectedIndex = "-1" Then
                PictureListBox3.SelectedIndex = "0"
            End If
            PiclistboxLbQty3.Text = PictureListBox3.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 33 serves list 4, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList4.Click
        Try
            If OpenFileDialog33.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog33.Reset()
            End If
            If PictureListBox4.SelectedIndex = "-1" Then
                PictureListBox4.SelectedIndex = "0"
            End If
            PiclistboxLbQty4.Text = PictureListBox4.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 34 serves list 5, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList5.Click
        Try
            If OpenFileDialog34.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog34.Reset()
            End If
            If PictureListBox5.SelectedIndex = "-1" Then
                PictureListBox5.SelectedIndex = "0"
            End If
            PiclistboxLbQty5.Text = PictureListBox5.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 35 serves list 6, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList6.Click
        Try
            If OpenFileDialog35.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog35.Reset()
            End If
            If PictureListBox6.SelectedIndex = "-1" Then
                PictureListBox6.SelectedIndex = "0"
            End If
            PiclistboxLbQty6.Text = PictureListBox6.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 36 serves list 7, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList7.Click
        Try
            If OpenFileDialog36.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog36.Reset()
            End If
            If PictureListBox7.SelectedIndex = "-1" Then
                PictureListBox7.SelectedIndex = "0"
            End If
            PiclistboxLbQty7.Text = PictureListBox7.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 37 serves list 8, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList8.Click
        Try
            If OpenFileDialog37.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog37.Reset()
            End If
            If PictureListBox8.SelectedIndex = "-1" Then
                PictureListBox8.SelectedIndex = "0"
            End If
            PiclistboxLbQty8.Text = PictureListBox8.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 38 serves list 9, the first list of the second set; selecting index 0 here loads into
    ''' PictureBox1.
    ''' </summary>
    Private Sub SavedPicList9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList9.Click
        Try
            If OpenFileDialog38.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog38.Reset()
            End If
            If PictureListBox9.SelectedIndex = "-1" Then
                PictureListBox9.SelectedIndex = "0"
            End If
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 39 serves list 10, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList10.Click
        Try
            If OpenFileDialog39.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog39.Reset()
            End If
            If PictureListBox10.SelectedIndex = "-1" Then
                PictureListBox10.SelectedIndex = "0"
            End If
            PiclistboxLbQty10.Text = PictureListBox10.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 40 serves list 11, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList11.Click
        Try
            If OpenFileDialog40.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog40.Reset()
            End If
            If PictureListBox11.SelectedIndex = "-1" Then
                PictureListBox11.SelectedIndex = "0"
            End If
            PiclistboxLbQty11.Text = PictureListBox11.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 41 serves list 12, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList12.Click
        Try
            If OpenFileDialog41.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog41.Reset()
            End If
            If PictureListBox12.SelectedIndex = "-1" Then
                PictureListBox12.SelectedIndex = "0"
            End If
            PiclistboxLbQty12.Text = PictureListBox12.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 42 serves list 13, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList13.Click
        Try
            If OpenFileDialog42.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog42.Reset()
            End If
            If PictureListBox13.SelectedIndex = "-1" Then
                PictureListBox13.SelectedIndex = "0"
            End If
            PiclistboxLbQty13.Text = PictureListBox13.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 43 serves list 14, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList14.Click
        Try
            If OpenFileDialog43.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog43.Reset()
            End If
            If PictureListBox14.SelectedIndex = "-1" Then
                PictureListBox14.SelectedIndex = "0"
            End If
            PiclistboxLbQty14.Text = PictureListBox14.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 44 serves list 15, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList15.Click
        Try
            If OpenFileDialog44.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog44.Reset()
            End If
            If PictureListBox15.SelectedIndex = "-1" Then
                PictureListBox15.SelectedIndex = "0"
            End If
            PiclistboxLbQty15.Text = PictureListBox15.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dialog 45 serves list 16, with the same selection and count steps.
    ''' </summary>
    Private Sub SavedPicList16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList16.Click
        Try
            If OpenFileDialog45.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog45.Reset()
            End If
            If PictureListBox16.SelectedIndex = "-1" Then
                PictureListBox16.SelectedIndex = "0"
            End If
            PiclistboxLbQty16.Text = PictureListBox16.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Appends dropped file paths to PictureListBox1; the shared DragOver handler below allows the
    ''' drop only when file-drop data is present.
    ''' </summary>
    Sub PictureListBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox1.DragDrop
        Try
            ' GetData with autoConvert True returns the dropped paths as a string array; if no
            ' file-drop data were there it would return Nothing, and the loop would throw into the
            ' catch with nothing added.
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            ' Dropped folders arrive as paths too and are added like files; dropping two files and
            ' one folder adds three items.
            For Each strI In str
                PictureListBox1.Items.Add(strI)
            Next strI
            ' As with the add buttons, only an unselected list jumps to index 0, which loads its
            ' picture into PictureBox1.
            If PictureListBox1.SelectedIndex = "-1" Then
                PictureListBox1.SelectedIndex = "0"
            End If
            ' Dropping 3 files on a list of 2 leaves the label at "5".
            PiclistboxLbQty1.Text = PictureListBox1.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all sixteen lists: when the dragged data carries file paths it allows
    ''' every effect, otherwise Effect keeps the value it entered with and the cursor shows the drop
    ''' as refused, so the DragDrop handlers only expect file drops.
    ''' </summary>
    Sub PictureListBox1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _
        PictureListBox1.DragOver, PictureListBox2.DragOver, PictureListBox3.DragOver, PictureListBox4.DragOver, PictureListBox5.DragOver, PictureListBox6.DragOver, PictureListBox7.DragOver, PictureListBox8.DragOver, _
        PictureListBox9.DragOver, PictureListBox10.DragOver, PictureListBox11.DragOver, PictureListBox12.DragOver, PictureListBox13.DragOver, PictureListBox14.DragOver, PictureListBox15.DragOver, PictureListBox16.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox2, with the same append, auto-selection and count steps as
    ''' list 1.
    ''' </summary>
    Sub PictureListBox2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox2.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox2.Items.Add(strI)
            Next strI
            If PictureListBox2.SelectedIndex = "-1" Then
                PictureListBox2.SelectedIndex = "0"
            End If
            PiclistboxLbQty2.Text = PictureListBox2.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox3, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox3.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox3.Items.Add(strI)
            Next strI
            If PictureListBox3.SelectedIndex = "-1" Then
                PictureListBox3.SelectedIndex = "0"
            End If
            PiclistboxLbQty3.Text = PictureListBox3.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox4, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox4_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox4.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox4.Items.Add(strI)
            Next strI
            If PictureListBox4.SelectedIndex = "-1" Then
                PictureListBox4.SelectedIndex = "0"
            End If
            PiclistboxLbQty4.Text = PictureListBox4.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox5, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox5_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox5.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox5.Items.Add(strI)
            Next strI
            If PictureListBox5.SelectedIndex = "-1" Then
                PictureListBox5.SelectedIndex = "0"
            End If
            PiclistboxLbQty5.Text = PictureListBox5.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox6, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox6_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox6.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox6.Items.Add(strI)
            Next strI
            If PictureListBox6.SelectedIndex = "-1" Then
                PictureListBox6.SelectedIndex = "0"
            End If
            PiclistboxLbQty6.Text = PictureListBox6.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox7, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox7_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox7.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox7.Items.Add(strI)
            Next strI
            If PictureListBox7.SelectedIndex = "-1" Then
                PictureListBox7.SelectedIndex = "0"
            End If
            PiclistboxLbQty7.Text = PictureListBox7.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox8, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox8_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox8.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox8.Items.Add(strI)
            Next strI
            If PictureListBox8.SelectedIndex = "-1" Then
                PictureListBox8.SelectedIndex = "0"
            End If
            PiclistboxLbQty8.Text = PictureListBox8.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox9; its auto-selection shows the first dropped path in
    ''' PictureBox1.
    ''' </summary>
    Sub PictureListBox9_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox9.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox9.Items.Add(strI)
            Next strI
            If PictureListBox9.SelectedIndex = "-1" Then
                PictureListBox9.SelectedIndex = "0"
            End If
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox10, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox10_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox10.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox10.Items.Add(strI)
            Next strI
            If PictureListBox10.SelectedIndex = "-1" Then
                PictureListBox10.SelectedIndex = "0"
            End If
            PiclistboxLbQty10.Text = PictureListBox10.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox11, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox11_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox11.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox11.Items.Add(strI)
            Next strI
            If PictureListBox11.SelectedIndex = "-1" Then
                PictureListBox11.SelectedIndex = "0"
            End If
            PiclistboxLbQty11.Text = PictureListBox11.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox12, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox12_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox12.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox12.Items.Add(strI)
            Next strI
            If PictureListBox12.SelectedIndex = "-1" Then
                PictureListBox12.SelectedIndex = "0"
            End If
            PiclistboxLbQty12.Text = PictureListBox12.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox13, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox13_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox13.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox13.Items.Add(strI)
            Next strI
            If PictureListBox13.SelectedIndex = "-1" Then
                PictureListBox13.SelectedIndex = "0"
            End If
            PiclistboxLbQty13.Text = PictureListBox13.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox14, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox14_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox14.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox14.Items.Add(strI)
            Next strI
            If PictureListBox14.SelectedIndex = "-1" Then
                PictureListBox14.SelectedIndex = "0"
            End If
            PiclistboxLbQty14.Text = PictureListBox14.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox15, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox15_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox15.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox15.Items.Add(strI)
            Next strI
            If PictureListBox15.SelectedIndex = "-1" Then
                PictureListBox15.SelectedIndex = "0"
            End If
            PiclistboxLbQty15.Text = PictureListBox15.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for PictureListBox16, with the same append, auto-selection and count steps.
    ''' </summary>
    Sub PictureListBox16_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox16.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox16.Items.Add(strI)
            Next strI
            If PictureListBox16.SelectedIndex = "-1" Then
                PictureListBox16.SelectedIndex = "0"
            End If
            PiclistboxLbQty16.Text = PictureListBox16.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 1 and 9 both feed PictureBox1, so whichever of the two changed its selection last
    ''' decides the frame's image; sender is read late-bound to reach that list's SelectedItem.
    ''' </summary>
    Sub PictureListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox1.SelectedIndexChanged, PictureListBox9.SelectedIndexChanged
        Try
            ' Image.FromFile keeps the file open while the image is in use; a missing selection or
            ' a non-image path throws, and the frame keeps its previous picture.
            PictureBox1.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 2 and 10 share PictureBox2; the most recent selection change in either list wins.
    ''' </summary>
    Sub PictureListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox2.SelectedIndexChanged, PictureListBox10.SelectedIndexChanged
        Try
            PictureBox2.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 3 and 11 share PictureBox3; the most recent selection change in either list wins.
    ''' </summary>
    Sub PictureListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox3.SelectedIndexChanged, PictureListBox11.SelectedIndexChanged
        Try
            PictureBox3.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 4 and 12 share PictureBox4; the most recent selection change in either list wins.
    ''' </summary>
    Sub PictureListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox4.SelectedIndexChanged, PictureListBox12.SelectedIndexChanged
        Try
            PictureBox4.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 5 and 13 share PictureBox5; the most recent selection change in either list wins.
    ''' </summary>
    Sub PictureListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox5.SelectedIndexChanged, PictureListBox13.SelectedIndexChanged
        Try
            PictureBox5.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 6 and 14 share PictureBox6; the most recent selection change in either list wins.
    ''' </summary>
    Sub PictureListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox6.SelectedIndexChanged, PictureListBox14.SelectedIndexChanged
        Try
            PictureBox6.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 7 and 15 share PictureBox7; the most recent selection change in either list wins.
    ''' </summary>
    Sub PictureListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox7.SelectedIndexChanged, PictureListBox15.SelectedIndexChanged
        Try
            PictureBox7.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 8 and 16 share PictureBox8; the most recent selection change in either list wins.
    ''' </summary>
    Sub PictureListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox8.SelectedIndexChanged, PictureListBox16.SelectedIndexChanged
        Try
            PictureBox8.Image = Image.FromFile(sender.SelectedItem)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The selectors of a set are usable only while its switch is checked; unchecking stops its lists.
    ''' </summary>
    Private Sub ActivarSelectores1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ActivarSelectores1.CheckedChanged
        Try
            ' Checking only re-enables PicChngeSel1 to PicChngeSel8 and leaves their check state
            ' unchanged; it does not restart Timer188 to Timer195.
            If ActivarSelectores1.CheckState = CheckState.Checked Then
                PicChngeSel1.Enabled = True
                PicChngeSel2.Enabled = True
                PicChngeSel3.Enabled = True
                PicChngeSel4.Enabled = True
                PicChngeSel5.Enabled = True
                PicChngeSel6.Enabled = True
                PicChngeSel7.Enabled = True
                PicChngeSel8.Enabled = True
            Else
                ' The selectors are unchecked before they are disabled, so after the switch goes
                ' off none of them is left disabled in a checked state.
                PicChngeSel1.CheckState = CheckState.Unchecked
                PicChngeSel2.CheckState = CheckState.Unchecked
                PicChngeSel3.CheckState = CheckState.Unchecked
                PicChngeSel4.CheckState = CheckState.Unchecked
                PicChngeSel5.CheckState = CheckState.Unchecked
                PicChngeSel6.CheckState = CheckState.Unchecked
                PicChngeSel7.CheckState = CheckState.Unchecked
                PicChngeSel8.CheckState = CheckState.Unchecked
                PicChngeSel1.Enabled = False
                PicChngeSel2.Enabled = False
                PicChngeSel3.Enabled = False
                PicChngeSel4.Enabled = False
                PicChngeSel5.Enabled = False
                PicChngeSel6.Enabled = False
                PicChngeSel7.Enabled = False
                PicChngeSel8.Enabled = False
                ' Timer188 to Timer195 are stopped here directly, one per selector of the first
                ' set, rather than relying on the selectors being unchecked.
                Timer188.Stop()
                Timer189.Stop()
                Timer190.Stop()
                Timer191.Stop()
                Timer192.Stop()
                Timer193.Stop()
                Timer194.Stop()
                Timer195.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the first switch for the second set: it gates PicChngeSel9 to PicChngeSel16 and
    ''' stops Timer197 to Timer204 when unchecked.
    ''' </summary>
    Private Sub ActivarSelectores_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ActivarSelectores.CheckedChanged
        Try
            If ActivarSelectores.CheckState = CheckState.Checked Then
                PicChngeSel9.Enabled = True
                PicChngeSel10.Enabled = True
                PicChngeSel11.Enabled = True
                PicChngeSel12.Enabled = True
                PicChngeSel13.Enabled = True
                PicChngeSel14.Enabled = True
                PicChngeSel15.Enabled = True
                PicChngeSel16.Enabled = True
            Else
                ' Same order as the first set: uncheck all eight selectors first, then disable
                ' them, then stop their timers.
                PicChngeSel9.CheckState = CheckState.Unchecked
                PicChngeSel10.CheckState = CheckState.Unchecked
                PicChngeSel11.CheckState = CheckState.Unchecked
                PicChngeSel12.CheckState = CheckState.Unchecked
                PicChngeSel13.CheckState = CheckState.Unchecked
                PicChngeSel14.CheckState = CheckState.Unchecked
                PicChngeSel15.CheckState = CheckState.Unchecked
                PicChngeSel16.CheckState = CheckState.Unchecked
                PicChngeSel9.Enabled = False
                PicChngeSel10.Enabled = False
                PicChngeSel11.Enabled = False
                PicChngeSel12.Enabled = False
                PicChngeSel13.Enabled = False
                PicChngeSel14.Enabled = False
                PicChngeSel15.Enabled = False
                PicChngeSel16.Enabled = False
                Timer197.Stop()
                Timer198.Stop()
                Timer199.Stop()
                Timer200.Stop()
                Timer201.Stop()
                Timer202.Stop()
                Timer203.Stop()
                Timer204.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Automatic frame resizing: the first set's times drive Timer323 to Timer330, the second set's
    ''' Timer315 to Timer322. A docked frame fills its cell, so it is undocked while its timer runs.
    ''' </summary>
    Private Sub CollagWithTimChk1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CollagWithTimChk1.CheckedChanged
        ' Each frame is undocked before its timer starts, so the new random size is not overridden
        ' by Fill docking; unchecking docks the frame back to Fill, which drops the last random
        ' size.
        Try
            ' This checkbox and CollagWithTimChk act on the same PictureBox1 to PictureBox8, so
            ' unchecking either one docks all eight frames back to Fill even while the other
            ' checkbox's timers keep running.
            If CollagWithTimChk1.CheckState = CheckState.Checked Then
                PictureBox1.Dock = DockStyle.None
                Timer323.Start()
                PictureBox2.Dock = DockStyle.None
                Timer324.Start()
                PictureBox3.Dock = DockStyle.None
                Timer325.Start()
                PictureBox4.Dock = DockStyle.None
                Timer326.Start()
                PictureBox5.Dock = DockStyle.None
                Timer327.Start()
                PictureBox6.Dock = DockStyle.None
                Timer328.Start()
                PictureBox7.Dock = DockStyle.None
                Timer329.Start()
                PictureBox8.Dock = DockStyle.None
                Timer330.Start()
            Else
                ' Re-docking before stopping means a tick that is already queued resizes a frame
                ' that Fill then lays out to its cell again.
                PictureBox1.Dock = DockStyle.Fill
                Timer323.Stop()
                PictureBox2.Dock = DockStyle.Fill
                Timer324.Stop()
                PictureBox3.Dock = DockStyle.Fill
                Timer325.Stop()
                PictureBox4.Dock = DockStyle.Fill
                Timer326.Stop()
                PictureBox5.Dock = DockStyle.Fill
                Timer327.Stop()
                PictureBox6.Dock = DockStyle.Fill
                Timer328.Stop()
                PictureBox7.Dock = DockStyle.Fill
                Timer329.Stop()
                PictureBox8.Dock = DockStyle.Fill
                Timer330.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Second-set counterpart: same eight frames, but driven by Timer315 to Timer322, whose periods
    ''' come from PicListTime9 to PicListTime16.
    ''' </summary>
    Private Sub CollagWithTimChk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CollagWithTimChk.CheckedChanged
        Try
            ' Checking both switches runs two timers per frame, e.g. Timer315 and Timer323 both
            ' resizing PictureBox1 at their own periods.
            If CollagWithTimChk.CheckState = CheckState.Checked Then
                PictureBox1.Dock = DockStyle.None
                Timer315.Start()
                PictureBox2.Dock = DockStyle.None
                Timer316.Start()
                PictureBox3.Dock = DockStyle.None
                Timer317.Start()
                PictureBox4.Dock = DockStyle.None
                Timer318.Start()
                PictureBox5.Dock = DockStyle.None
                Timer319.Start()
                PictureBox6.Dock = DockStyle.None
                Timer320.Start()
                PictureBox7.Dock = DockStyle.None
                Timer321.Start()
                PictureBox8.Dock = DockStyle.None
                Timer322.Start()
            Else
                PictureBox1.Dock = DockStyle.Fill
                Timer315.Stop()
                PictureBox2.Dock = DockStyle.Fill
                Timer316.Stop()
                PictureBox3.Dock = DockStyle.Fill
                Timer317.Stop()
                PictureBox4.Dock = DockStyle.Fill
                Timer318.Stop()
                PictureBox5.Dock = DockStyle.Fill
                Timer319.Stop()
                PictureBox6.Dock = DockStyle.Fill
                Timer320.Stop()
                PictureBox7.Dock = DockStyle.Fill
                Timer321.Stop()
                PictureBox8.Dock = DockStyle.Fill
                Timer322.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Gives PictureBox1 a new random size on every tick, taking its period from the second set's
    ''' PicListTime9; Timer323 resizes the same frame from PicListTime1.
    ''' </summary>
    Private Sub Timer315_Tick(sender As System.Object, e As System.EventArgs) Handles Timer315.Tick
        Try
            Try
                ' The text is read in seconds and turned into milliseconds: "3" gives 3000 and
                ' "2.5" rounds by CInt to 2, giving 2000. The new value applies only after this
                ' tick, so the first tick uses the design-time interval. Non-numeric text, a value
                ' the timer rejects such as "0", or one whose product overflows Integer throws
                ' into the inner catch, and the previous interval stays.
                Timer315.Interval = CInt(PicListTime9.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            ' Each Random is seeded from a fresh Guid's hash, so two generators made in the same
            ' instant do not share a time-based seed, and width and height vary independently.
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            ' Next(0, 1024) excludes its upper bound, so each side is 0 to 1023 pixels; a 0 on
            ' either side makes the frame invisible until the next tick.
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox1.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resizes PictureBox2 on each tick, with its period in seconds read from PicListTime10.
    ''' </summary>
    Private Sub Timer316_Tick(sender As System.Object, e As System.EventArgs) Handles Timer316.Tick
        Try
            Try
                ' For example "10" sets 10000 ms for the following ticks; empty text throws and
                ' keeps the old period.
                Timer316.Interval = CInt(PicListTime10.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox2.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resizes PictureBox3 on each tick, with its period read from PicListTime11.
    ''' </summary>
    Private Sub Timer317_Tick(sender As System.Object, e As System.EventArgs) Handles Timer317.Tick
        Try
            Try
                Timer317.Interval = CInt(PicListTime11.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox3.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resizes PictureBox4 on each tick, with its period read from PicListTime12.
    ''' </summary>
    Private Sub Timer318_Tick(sender As System.Object, e As System.EventArgs) Handles Timer318.Tick
        Try
            Try
                Timer318.Interval = CInt(PicListTime12.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox4.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resizes PictureBox5 on each tick, with its period read from PicListTime13.
    ''' </summary>
    Private Sub Timer319_Tick(sender As System.Object, e As System.EventArgs) Handles Timer319.Tick
        Try
            Try
                Timer319.Interval = CInt(PicListTime13.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox5.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resizes PictureBox6 on each tick, with its period read from PicListTime14.
    ''' </summary>
    Private Sub Timer320_Tick(sender As System.Object, e As System.EventArgs) Handles Timer320.Tick
        Try
            Try
                Timer320.Interval = CInt(PicListTime14.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox6.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resizes PictureBox7 on each tick, with its period read from PicListTime15.
    ''' </summary>
    Private Sub Timer321_Tick(sender As System.Object, e As System.EventArgs) Handles Timer321.Tick
        Try
            Try
                Timer321.Interval = CInt(PicListTime15.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox7.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resizes PictureBox8 on each tick, with its period read from PicListTime16, the last field of
    ''' the second set.
    ''' </summary>
    Private Sub Timer322_Tick(sender As System.Object, e As System.EventArgs) Handles Timer322.Tick
        Try
            Try
                Timer322.Interval = CInt(PicListTime16.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            ' Width and height come from separate generators, so a tick can yield a tall narrow
            ' frame such as 40 by 900.
            PictureBox8.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox1, with its period read from PicListTime1; it runs only while
    ''' CollagWithTimChk1 is checked.
    ''' </summary>
    Private Sub Timer323_Tick(sender As System.Object, e As System.EventArgs) Handles Timer323.Tick
        Try
            Try
                ' "1" gives a 1000 ms period; negative input such as "-2" gives -2000, which the
                ' timer rejects, so the old period stays.
                Timer323.Interval = CInt(PicListTime1.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox1.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox2, with its period read from PicListTime2.
    ''' </summary>
    Private Sub Timer324_Tick(sender As System.Object, e As System.EventArgs) Handles Timer324.Tick
        Try
            Try
                Timer324.Interval = CInt(PicListTime2.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox2.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox3, with its period read from PicListTime3.
    ''' </summary>
    Private Sub Timer325_Tick(sender As System.Object, e As System.EventArgs) Handles Timer325.Tick
        Try
            Try
                Timer325.Interval = CInt(PicListTime3.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox3.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox4, with its period read from PicListTime4.
    ''' </summary>
    Private Sub Timer326_Tick(sender As System.Object, e As System.EventArgs) Handles Timer326.Tick
        Try
            Try
                Timer326.Interval = CInt(PicListTime4.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox4.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox5, with its period read from PicListTime5.
    ''' </summary>
    Private Sub Timer327_Tick(sender As System.Object, e As System.EventArgs) Handles Timer327.Tick
        Try
            Try
                Timer327.Interval = CInt(PicListTime5.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox5.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox6, with its period read from PicListTime6.
    ''' </summary>
    Private Sub Timer328_Tick(sender As System.Object, e As System.EventArgs) Handles Timer328.Tick
        Try
            Try
                Timer328.Interval = CInt(PicListTime6.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox6.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox7, with its period read from PicListTime7.
    ''' </summary>
    Private Sub Timer329_Tick(sender As System.Object, e As System.EventArgs) Handles Timer329.Tick
        Try
            Try
                Timer329.Interval = CInt(PicListTime7.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            PictureBox7.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' First-set timer for PictureBox8, with its period read from PicListTime8.
    ''' </summary>
    Private Sub Timer330_Tick(sender As System.Object, e As System.EventArgs) Handles Timer330.Tick
        Try
            Try
                Timer330.Interval = CInt(PicListTime8.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            ' The frame keeps this size until the next tick or until it is docked to Fill again.
            PictureBox8.Size = New Size(x, y)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The close buttons of the option tabs hide the option panel and leave the frames.
    ''' </summary>
    Private Sub ExtpClose_Click(sender As System.Object, e As System.EventArgs) Handles ExtpClose.Click, ExtpClose6.Click, CloseWPTPnlMnu5a.Click
        Try
            ' Only the panel's visibility changes; lists, frames and running timers keep going,
            ' and showing the panel again puts it back at its last position.
            ConfigPanel.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drags ConfigPanel while the left button is held over TabPage27; mPrevPos holds the grab
    ''' point in the tab page's coordinates.
    ''' </summary>
    Private Sub TabPage27_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage27.MouseMove
        Try
            ' delta is the pointer's offset from the grab point, e.g. grab point (10,10) and
            ' pointer (15,12) give (5,2).
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                ' Point plus Size moves the panel by that offset, here 5 pixels right and 2 down.
                ConfigPanel.Location += delta
                ' e.Location minus delta equals the old mPrevPos, so the grab point stays fixed
                ' for the whole drag and each move is measured from it.
                mPrevPos = e.Location - delta
            Else
                ' Without the left button mPrevPos follows the pointer, so a drag starts from
                ' wherever the pointer was at the last move before the press.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class

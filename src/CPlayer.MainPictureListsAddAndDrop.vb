' Drives the picture side of the player form. Two timers resize and move picture boxes 7 and 8 and
' the Screener widgets to random spots. Click, drag and selection handlers fill the picture lists
' with file paths and show the selected file in the matching DjPicbox. A list gets its paths from
' the multi-select file dialog or from files dropped on it; selecting the first entry when none is
' selected lets the SelectedIndexChanged handlers of lists 2 to 6 load that picture. Every picture
' swap holds the old Image first and disposes it only after the new one is in place. Each handler
' wraps its work in Try, and only the save handler reports a failure.
Imports System.Timers
Imports WMPLib
Imports System.Runtime.InteropServices
Imports System.IO


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each tick of Timer186. In a normal or minimized window it draws values from 0 to 749
    ''' and only resizes DjPicbox7. In a maximized window it draws from 0 to 899 and both resizes
    ''' and moves DjPicbox7. Widget7 on Screener moves whenever WidgActivation is checked, whatever
    ''' the two picture checkboxes say.
    ''' </summary>
    Public Sub Timer186_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer186.Tick

        Try

            ' Or evaluates both sides here. A form has only three window states, so the Else
            ' branch runs exactly when the form is maximized.
            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then

                ' The interval is read again on every tick, so a new value in FrontPicTimng7
                ' applies from the next tick on; "5" gives 5000 ms. Text that CInt cannot convert
                ' throws here; the old interval is then kept and the rest of the tick still runs.
                Try
                    Timer186.Interval = (CInt(FrontPicTimng7.Text)) * 1000
                Catch
                End Try


                ' Each generator is seeded from the hash of a fresh Guid, so generators created
                ' within the same tick still get different seeds, which the default clock-based
                ' seed would not give.
                Dim xA As New Random(Guid.NewGuid().GetHashCode())
                Dim yA As New Random(Guid.NewGuid().GetHashCode())
                Dim xrB As New Random(Guid.NewGuid().GetHashCode())
                Dim yrB As New Random(Guid.NewGuid().GetHashCode())
                Dim xrC As New Random(Guid.NewGuid().GetHashCode())
                Dim yrC As New Random(Guid.NewGuid().GetHashCode())

                ' Next(0, 750) returns 0 through 749. The three x values come from successive
                ' draws of xA, and the three y values from successive draws of yA.
                Dim selectxA As Integer = xA.Next(0, 750)
                Dim selectyA As Integer = yA.Next(0, 750)
                Dim selectxrB As Integer = xA.Next(0, 750)
                Dim selectyrB As Integer = yA.Next(0, 750)
                Dim selectxrC As Integer = xA.Next(0, 750)
                Dim selectyrC As Integer = yA.Next(0, 750)


                ' Both checkboxes must be checked: FrontPicTimAct7 and FrontSelect7 together gate
                ' the change to picture box 7.
                If FrontPicTimAct7.CheckState = CheckState.Checked And FrontSelect7.CheckState = CheckState.Checked Then


                    ' Each side is a sum of two draws minus a third, so it lies between -749 and
                    ' 1498. For example, selectxA 400 + selectyrC 300 - selectyrB 200 gives a
                    ' width of 500, and selectyA 600 - selectxrB 100 + selectyrC 300 gives a
                    ' height of 800.
                    DjPicbox7.Size = New Size(selectxA + selectyrC - selectyrB, selectyA - selectxrB + selectyrC)


                End If

                If WidgActivation.CheckState = CheckState.Checked Then

                    ' With selectyrC 300, selectxrC 200 and selectyrB 100, x is 400; with
                    ' selectxrB 50, selectyA 500 and selectxA 600, y is 150. A coordinate can be
                    ' negative, which places the widget partly off its container.
                    Screener.Widget7.Location = New Point(selectyrC + selectxrC - selectyrB, selectxrB - selectyA + selectxA)

                End If



            Else

                Try
                    ' The interval is refreshed the same way as in the other branch, so a change
                    ' to FrontPicTimng7 takes effect whichever window state the form is in.
                    Timer186.Interval = (CInt(FrontPicTimng7.Text)) * 1000
                Catch
                End Try

                Dim xA As New Random(Guid.NewGuid().GetHashCode())
                Dim yA As New Random(Guid.NewGuid().GetHashCode())
                Dim xrB As New Random(Guid.NewGuid().GetHashCode())
                Dim yrB As New Random(Guid.NewGuid().GetHashCode())
                Dim xrC As New Random(Guid.NewGuid().GetHashCode())
                Dim yrC As New Random(Guid.NewGuid().GetHashCode())

                ' The maximized range is wider: each value is 0 through 899, so a size side or
                ' location coordinate runs from -899 to 1798.
                Dim selectxA As Integer = xA.Next(0, 900)
                Dim selectyA As Integer = yA.Next(0, 900)
                Dim selectxrB As Integer = xA.Next(0, 900)
                Dim selectyrB As Integer = yA.Next(0, 900)
                Dim selectxrC As Integer = xA.Next(0, 900)
                Dim selectyrC As Integer = yA.Next(0, 900)


                If FrontPicTimAct7.CheckState = CheckState.Checked And FrontSelect7.CheckState = CheckState.Checked Then


                    DjPicbox7.Size = New Size(selectxA + selectyrC - selectyrB, selectyA - selectxrB + selectyrC)
                    ' Only this branch moves DjPicbox7; in a normal or minimized window it stays
                    ' in place and only its size changes.
                    DjPicbox7.Location = New Point(selectyrB + selectyrC - selectxrC, selectyA - selectxrB + selectxA)


                End If

                If WidgActivation.CheckState = CheckState.Checked Then

                    ' Widget7 uses the same formula as in the normal branch; only the range of the
                    ' draws differs.
                    Screener.Widget7.Location = New Point(selectyrC + selectxrC - selectyrB, selectxrB - selectyA + selectxA)

                End If


            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Applies Timer186's scheme to picture box 8 and Widget8. It reads the interval from
    ''' FrontPicTimng8 and is gated by FrontPicTimAct8 and FrontSelect8. Unlike box 7, DjPicbox8 is
    ''' both resized and moved in either window-state branch.
    ''' </summary>
    Public Sub Timer187_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer187.Tick

        Try

            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then


                Try
                    ' A number such as 3 gives a 3000 ms interval from the next tick on; text CInt
                    ' cannot convert keeps the old interval and the tick continues.
                    Timer187.Interval = (CInt(FrontPicTimng8.Text)) * 1000
                Catch
                End Try


                Dim xA As New Random(Guid.NewGuid().GetHashCode())
                Dim yA As New Random(Guid.NewGuid().GetHashCode())
                Dim xrB As New Random(Guid.NewGuid().GetHashCode())
                Dim yrB As New Random(Guid.NewGuid().GetHashCode())
                Dim xrC As New Random(Guid.NewGuid().GetHashCode())
                Dim yrC As New Random(Guid.NewGuid().GetHashCode())

                Dim selectxA As Integer = xA.Next(0, 750)
                Dim selectyA As Integer = yA.Next(0, 750)
                Dim selectxrB As Integer = xA.Next(0, 750)
                Dim selectyrB As Integer = yA.Next(0, 750)
                Dim selectxrC As Integer = xA.Next(0, 750)
                Dim selectyrC As Integer = yA.Next(0, 750)


                If FrontPicTimAct8.CheckState = CheckState.Checked And FrontSelect8.CheckState = CheckState.Checked Then


                    ' With selectxA 200, selectyA 300 and selectxrB 100, the width is 400; with
                    ' selectyrB 250, selectxrC 50 and selectyrC 100, the height is 300.
                    DjPicbox8.Size = New Size(selectxA + selectyA - selectxrB, selectyrB - selectxrC + selectyrC)
                    ' The location mixes the same six draws in another order, so size and position
                    ' change together on each tick.
                    DjPicbox8.Location = New Point(selectxrC + selectyA - selectxrB, selectyrB - selectxA + selectyrC)

                End If

                If WidgActivation.CheckState = CheckState.Checked Then

                    ' Widget8 uses the same formula as Widget7, but with this timer's own draws,
                    ' so the two widgets land in different spots.
                    Screener.Widget8.Location = New Point(selectyrC + selectxrC - selectyrB, selectxrB - selectyA + selectxA)

                End If


            Else

                Try
                    ' As in the normal branch, a new value in FrontPicTimng8 is picked up here
                    ' even while the form is maximized.
                    Timer187.Interval = (CInt(FrontPicTimng8.Text)) * 1000
                Catch
                End Try

                Dim xA As New Random(Guid.NewGuid().GetHashCode())
                Dim yA As New Random(Guid.NewGuid().GetHashCode())
                Dim xrB As New Random(Guid.NewGuid().GetHashCode())
                Dim yrB As New Random(Guid.NewGuid().GetHashCode())
                Dim xrC As New Random(Guid.NewGuid().GetHashCode())
                Dim yrC As New Random(Guid.NewGuid().GetHashCode())

                Dim selectxA As Integer = xA.Next(0, 900)
                Dim selectyA As Integer = yA.Next(0, 900)
                Dim selectxrB As Integer = xA.Next(0, 900)
                Dim selectyrB As Integer = yA.Next(0, 900)
                Dim selectxrC As Integer = xA.Next(0, 900)
                Dim selectyrC As Integer = yA.Next(0, 900)


                If FrontPicTimAct8.CheckState = CheckState.Checked And FrontSelect8.CheckState = CheckState.Checked Then


                    ' The size and location formulas match the normal branch; only the 0 to 899
                    ' range of the draws differs.
                    DjPicbox8.Size = New Size(selectxA + selectyA - selectxrB, selectyrB - selectxrC + selectyrC)
                    DjPicbox8.Location = New Point(selectxrC + selectyA - selectxrB, selectyrB - selectxA + selectyrC)


                End If

                If WidgActivation.CheckState = CheckState.Checked Then

                    Screener.Widget8.Location = New Point(selectyrC + selectxrC - selectyrB, selectxrB - selectyA + selectxA)

                End If


            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Stores list 1's selected path as the djpic1 setting and echoes it in PicListSaved1.
    ''' My.Settings.Save writes it out, so the choice survives a restart.
    ''' </summary>
    Public Sub PicSelSave1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelSave1.Click

        Try

            ' The image loads before the setting is written, so a missing, non-image or unselected
            ' entry throws here, leaves djpic1 and the label untouched, and the Catch says it was
            ' not saved. The replaced picture is released, unless it is the box's own loading or
            ' error picture, which the box shows again on its next ImageLocation.
            Dim oldImage As Image = DjPicbox1.Image
            DjPicbox1.Image = Image.FromFile(PictureListBox1.SelectedItem)
            If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox1.InitialImage AndAlso oldImage IsNot DjPicbox1.ErrorImage Then oldImage.Dispose()
            DjPicbox1.ImageLocation = PictureListBox1.SelectedItem

            ' The setting takes ImageLocation, which has just been set to the selected path, so
            ' both always hold the same string.
            My.Settings.djpic1 = DjPicbox1.ImageLocation

            My.Settings.Save()


            PicListSaved1.Text = My.Settings.djpic1

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try

    End Sub
    ''' <summary>
    ''' Adds files picked in OpenFileDialog1 to list 1, selects the first entry if none was
    ''' selected, updates the count label and shows the selected file in DjPicbox1.
    ''' </summary>
    Public Sub PicSeladd1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd1.Click

        Try

            OpenFileDialog1.Title = "Pelnelia"
            ' The filter accepts any file, so a non-image path can enter the list. Image.FromFile
            ' then throws at the load below, and the Catch leaves the old picture in place.
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True


            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then

                ' Reset clears Title, Filter and Multiselect along with the chosen names, which is
                ' why every add handler sets them again before ShowDialog.
                OpenFileDialog1.Reset()


                Exit Sub
            Else
                Dim file As String

                ' Paths are appended without a duplicate check; picking a file that is already
                ' listed adds it again.
                For Each file In OpenFileDialog1.FileNames

                    PictureListBox1.Items.Add(file)

                Next
                ' SelectedIndex is an Integer, so the string "-1" is converted for the comparison.
                ' The first entry is chosen only when nothing was selected, so an existing
                ' selection is kept.
                If PictureListBox1.SelectedIndex = "-1" Then

                    PictureListBox1.SelectedIndex = "0"
                End If

                ' Items.Count includes the entries just added, and it is converted to text on
                ' assignment.
                PiclistboxLbQty1.Text = PictureListBox1.Items.Count

                ' Image.FromFile keeps its file open until the Image is disposed, so disposing the
                ' replaced picture releases the file it came from.
                Dim oldImage As Image = DjPicbox1.Image
                DjPicbox1.Image = Image.FromFile(PictureListBox1.SelectedItem)
                ' InitialImage and ErrorImage belong to the box itself and are left alive, so the
                ' box can still show them later.
                If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox1.InitialImage AndAlso oldImage IsNot DjPicbox1.ErrorImage Then oldImage.Dispose()

            End If

        Catch ex As Exception
        End Try

    End Sub
    Public Sub savePiclist1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist1.Click


        Try


            ' Only shows SaveFileDialog10; this handler reads neither its result nor its file
            ' name.
            SaveFileDialog10.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    Public Sub CloseWebPageTextPnl_Click(sender As System.Object, e As System.EventArgs) Handles CloseWPTPnlMnu.Click
        Try


            ' Hiding keeps the panel and its child controls with their state, so setting Visible
            ' back to True shows them as they were.
            WebAndPicturesPanel.Visible = False

        Catch ex As Exception

        End Try
    End Sub
    Public Sub PicListFont1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicListFont1.Click
        Try
            ' Cancel resets FontDialog1, so its next opening starts from the default font rather
            ' than the last one chosen. An accepted font applies to list 1 only.
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub
            Else

                PictureListBox1.Font = FontDialog1.Font

            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as PicSeladd1_Click, but for list 2, DjPicbox2 and PiclistboxLbQty2.
    ''' </summary>
    Public Sub PicSeladd2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd2.Click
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
                    PictureListBox2.Items.Add(file)
                Next
                ' If nothing was selected, setting index 0 raises
                ' PictureListBox2_SelectedIndexChanged, which already loads the picture and sets
                ' CurrentFotoDisplaying. The load below then replaces that picture once more and
                ' disposes the copy the handler made.
                If PictureListBox2.SelectedIndex = "-1" Then
                    PictureListBox2.SelectedIndex = "0"


                End If

                PiclistboxLbQty2.Text = PictureListBox2.Items.Count


                Dim oldImage As Image = DjPicbox2.Image
                ' When a selection already existed, this shows that selected entry again, not one
                ' of the newly added files.
                DjPicbox2.Image = Image.FromFile(PictureListBox2.SelectedItem)
                If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox2.InitialImage AndAlso oldImage IsNot DjPicbox2.ErrorImage Then oldImage.Dispose()

            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for list 3, DjPicbox3 and PiclistboxLbQty3, sharing OpenFileDialog1 with the
    ''' other add handlers.
    ''' </summary>
    Public Sub PicSeladd3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd3.Click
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
                ' Selecting index 0 here runs PictureListBox3_SelectedIndexChanged before the
                ' explicit load below.
                If PictureListBox3.SelectedIndex = "-1" Then
                    PictureListBox3.SelectedIndex = "0"


                End If


                PiclistboxLbQty3.Text = PictureListBox3.Items.Count

                Dim oldImage As Image = DjPicbox3.Image
                DjPicbox3.Image = Image.FromFile(PictureListBox3.SelectedItem)
                If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox3.InitialImage AndAlso oldImage IsNot DjPicbox3.ErrorImage Then oldImage.Dispose()


            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same steps for list 4, DjPicbox4 and PiclistboxLbQty4.
    ''' </summary>
    Public Sub PicSeladd4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd4.Click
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

                PiclistboxLbQty4.Text = PictureListBox4.Items.Count


                Dim oldImage As Image = DjPicbox4.Image
                DjPicbox4.Image = Image.FromFile(PictureListBox4.SelectedItem)
                If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox4.InitialImage AndAlso oldImage IsNot DjPicbox4.ErrorImage Then oldImage.Dispose()


            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for list 5, DjPicbox5 and PiclistboxLbQty5.
    ''' </summary>
    Public Sub PicSeladd5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd5.Click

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


                Dim oldImage As Image = DjPicbox5.Image
                DjPicbox5.Image = Image.FromFile(PictureListBox5.SelectedItem)
                If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox5.InitialImage AndAlso oldImage IsNot DjPicbox5.ErrorImage Then oldImage.Dispose()

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same steps for list 6, DjPicbox6 and PiclistboxLbQty6.
    ''' </summary>
    Public Sub PicSeladd6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSeladd6.Click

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


                Dim oldImage As Image = DjPicbox6.Image
                DjPicbox6.Image = Image.FromFile(PictureListBox6.SelectedItem)
                If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox6.InitialImage AndAlso oldImage IsNot DjPicbox6.ErrorImage Then oldImage.Dispose()

            End If

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Adds the paths of files dropped on list 2 and updates its count. The picture changes only
    ''' when the first entry gets selected here, which runs the SelectedIndexChanged handler.
    ''' </summary>
    Public Sub PictureListBox2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox2.DragDrop

        Try

            ' GetData with FileDrop returns the dropped paths as a string array. A dropped folder
            ' arrives as a path too, and loading it as a picture later throws and is caught.
            Dim strFile() As String = e.Data.GetData(DataFormats.FileDrop, True)

            Dim file As String

            For Each file In strFile
                PictureListBox2.Items.Add(file)
            Next
            ' With an existing selection the shown picture stays as it is, even though new paths
            ' were added.
            If PictureListBox2.SelectedIndex = "-1" Then
                PictureListBox2.SelectedIndex = "0"


            End If


            PiclistboxLbQty2.Text = PictureListBox2.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Accepts the drag only when it carries files. For other data Effect is left unchanged, so the
    ''' list offers no drop for it.
    ''' </summary>
    Public Sub PictureListBox2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox2.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the newly selected path in DjPicbox2 and in CurrentFotoDisplaying. That label is
    ''' shared by lists 2 to 6 and holds the path of whichever list changed last.
    ''' </summary>
    Public Sub PictureListBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureListBox2.SelectedIndexChanged

        Try
            ' The old Image is captured before both assignments, so it is the picture that was
            ' shown before the selection changed.
            Dim oldImage As Image = DjPicbox2.Image
            DjPicbox2.ImageLocation = PictureListBox2.SelectedItem

            ' If SelectedItem is Nothing or not an image, FromFile throws before the label is
            ' updated, so the label keeps the previous path.
            DjPicbox2.Image = Image.FromFile(PictureListBox2.SelectedItem)
            If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox2.InitialImage AndAlso oldImage IsNot DjPicbox2.ErrorImage Then oldImage.Dispose()
            CurrentFotoDisplaying.Text = PictureListBox2.SelectedItem

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same drop handling for list 3 and PiclistboxLbQty3.
    ''' </summary>
    Public Sub PictureListBox3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox3.DragDrop

        Try

            Dim strFile() As String = e.Data.GetData(DataFormats.FileDrop, True)

            Dim file As String

            For Each file In strFile
                PictureListBox3.Items.Add(file)
            Next
            If PictureListBox3.SelectedIndex = "-1" Then
                PictureListBox3.SelectedIndex = "0"


            End If


            PiclistboxLbQty3.Text = PictureListBox3.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same file-only drag check for list 3.
    ''' </summary>
    Public Sub PictureListBox3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same display steps for list 3. An invalid path leaves both DjPicbox3 and the shared label
    ''' unchanged.
    ''' </summary>
    Public Sub PictureListBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureListBox3.SelectedIndexChanged

        Try
            Dim oldImage As Image = DjPicbox3.Image
            DjPicbox3.ImageLocation = PictureListBox3.SelectedItem

            DjPicbox3.Image = Image.FromFile(PictureListBox3.SelectedItem)
            If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox3.InitialImage AndAlso oldImage IsNot DjPicbox3.ErrorImage Then oldImage.Dispose()
            CurrentFotoDisplaying.Text = PictureListBox3.SelectedItem
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same drop handling for list 4 and PiclistboxLbQty4.
    ''' </summary>
    Public Sub PictureListBox4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox4.DragDrop
        Try

            Dim strFile() As String = e.Data.GetData(DataFormats.FileDrop, True)

            Dim file As String

            For Each file In strFile
                PictureListBox4.Items.Add(file)
            Next
            If PictureListBox4.SelectedIndex = "-1" Then
                PictureListBox4.SelectedIndex = "0"


            End If


            PiclistboxLbQty4.Text = PictureListBox4.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same file-only drag check for list 4.
    ''' </summary>
    Public Sub PictureListBox4_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox4.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same display steps for list 4, writing to the shared CurrentFotoDisplaying label.
    ''' </summary>
    Public Sub PictureListBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureListBox4.SelectedIndexChanged

        Try
            Dim oldImage As Image = DjPicbox4.Image
            DjPicbox4.ImageLocation = PictureListBox4.SelectedItem

            DjPicbox4.Image = Image.FromFile(PictureListBox4.SelectedItem)
            If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox4.InitialImage AndAlso oldImage IsNot DjPicbox4.ErrorImage Then oldImage.Dispose()
            CurrentFotoDisplaying.Text = PictureListBox4.SelectedItem
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same drop handling for list 5 and PiclistboxLbQty5.
    ''' </summary>
    Public Sub PictureListBox5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox5.DragDrop

        Try

            Dim strFile() As String = e.Data.GetData(DataFormats.FileDrop, True)

            Dim file As String

            For Each file In strFile
                PictureListBox5.Items.Add(file)
            Next
            If PictureListBox5.SelectedIndex = "-1" Then
                PictureListBox5.SelectedIndex = "0"


            End If

            PiclistboxLbQty5.Text = PictureListBox5.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same file-only drag check for list 5.
    ''' </summary>
    Public Sub PictureListBox5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox5.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same display steps for list 5, with the old picture released only after the new file has
    ''' loaded.
    ''' </summary>
    Public Sub PictureListBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureListBox5.SelectedIndexChanged

        Try
            Dim oldImage As Image = DjPicbox5.Image
            DjPicbox5.ImageLocation = PictureListBox5.SelectedItem

            DjPicbox5.Image = Image.FromFile(PictureListBox5.SelectedItem)
            If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox5.InitialImage AndAlso oldImage IsNot DjPicbox5.ErrorImage Then oldImage.Dispose()
            CurrentFotoDisplaying.Text = PictureListBox5.SelectedItem
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same drop handling for list 6 and PiclistboxLbQty6.
    ''' </summary>
    Public Sub PictureListBox6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox6.DragDrop

        Try

            Dim strFile() As String = e.Data.GetData(DataFormats.FileDrop, True)

            Dim file As String

            For Each file In strFile
                PictureListBox6.Items.Add(file)
            Next
            If PictureListBox6.SelectedIndex = "-1" Then
                PictureListBox6.SelectedIndex = "0"


            End If

            PiclistboxLbQty6.Text = PictureListBox6.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same file-only drag check for list 6.
    ''' </summary>
    Public Sub PictureListBox6_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox6.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same display steps for list 6 and the shared label.
    ''' </summary>
    Public Sub PictureListBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureListBox6.SelectedIndexChanged

        Try
            Dim oldImage As Image = DjPicbox6.Image
            DjPicbox6.ImageLocation = PictureListBox6.SelectedItem

            DjPicbox6.Image = Image.FromFile(PictureListBox6.SelectedItem)
            If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox6.InitialImage AndAlso oldImage IsNot DjPicbox6.ErrorImage Then oldImage.Dispose()
            CurrentFotoDisplaying.Text = PictureListBox6.SelectedItem
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same drop handling for list 7: the paths are appended, the first entry is selected if none
    ''' was, and PiclistboxLbQty7 shows the new count.
    ''' </summary>
    Public Sub PictureListBox7_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox7.DragDrop

        Try

            Dim strFile() As String = e.Data.GetData(DataFormats.FileDrop, True)

            Dim file As String

            For Each file In strFile
                PictureListBox7.Items.Add(file)
            Next
            If PictureListBox7.SelectedIndex = "-1" Then
                PictureListBox7.SelectedIndex = "0"


            End If


            PiclistboxLbQty7.Text = PictureListBox7.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same file-only drag check for list 7, so only file drags reach its DragDrop handler.
    ''' </summary>
    Public Sub PictureListBox7_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox7.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If


        Catch ex As Exception

        End Try
    End Sub
End Class

' Lets the user build up to eight lists of image files by dragging files onto list boxes, shows
' each list's selected file in the matching picture box on the Screener form, and toggles several
' on-screen widgets and their timers. A drop appends the paths, makes sure an entry is selected,
' refreshes a count label and loads the selected file if Screener is visible. Later selection
' changes reload the picture only while WidgActivation is checked. Widget checkboxes put a default
' into an empty text box before showing or hiding the widget. Every handler swallows its
' exceptions, so a failed step leaves earlier state in place.
Option Compare Text

Imports System.Runtime.Serialization.Formatters.Binary
Imports WMPLib
Imports System.Math
Imports System.Threading.Thread


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking this box clears picsizemovNeg8. Unchecking it leaves the partner as it is, and the
    ''' empty Catch means any failure here is ignored.
    ''' </summary>
    Private Sub picsizemovPos8_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos8.CheckedChanged
        Try
            If picsizemovPos8.CheckState = CheckState.Checked Then
                picsizemovNeg8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends every dropped path to the first list, then loads the selected entry into Widget1.
    ''' Example: dropping three files onto an empty list adds entries 0 to 2, selects entry 0, sets
    ''' the count label to 3 and shows the first file. Dropping onto a list that already has a
    ''' selection keeps that selection, so the widget reloads the earlier choice, not one of the new
    ''' files.
    ''' </summary>
    Private Sub WidgListBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox1.DragDrop
        Try
            ' With Option Strict off, the Object from GetData is converted to a String array at
            ' run time. If the drop carries no usable file list, the conversion or the loop
            ' throws, and the Catch leaves the list unchanged.
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                ' Paths are added as given, with no check for duplicates or for image files. A
                ' non-image path fails only later, when FromFile tries to read it.
                WidgListBox1.Items.Add(val)
            Next
            ' SelectedIndex is an Integer compared with the string "-1", which VB converts to a
            ' number, so this is the no-selection test. Setting it to 0 raises
            ' SelectedIndexChanged, which may already load the image before the explicit load
            ' below runs.
            If WidgListBox1.SelectedIndex = "-1" Then
                WidgListBox1.SelectedIndex = "0"
            End If
            ' The Integer count becomes the label text through implicit conversion.
            WidgCount1.Text = WidgListBox1.Items.Count

            ' When Screener is hidden, the list and count still update, but the widget keeps its
            ' old image until a later drop or an activated selection change.
            If Screener.Visible Then
                ' This load does not check WidgActivation, unlike the selection handler.
                ' Image.FromFile keeps the file open until the image is disposed.
                Screener.Widget1.Image = Image.FromFile(WidgListBox1.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    Private Sub WidgListBox1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox1.DragOver
        Try
            ' Only file-list drags get an effect other than None. Any other data keeps None, so
            ' DragDrop never fires for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reloads Widget1 from the newly selected path, but only while WidgActivation is checked and
    ''' Screener is showing. Otherwise the selection just changes and the widget keeps its current
    ''' image.
    ''' </summary>
    Private Sub WidgListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox1.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    ' The old image is held before the swap and disposed after it, so the widget
                    ' never paints a disposed image and the previous file is released. If FromFile
                    ' throws on a missing or unreadable file, control jumps to the Catch before
                    ' either step, leaving the old image shown and undisposed.
                    Dim oldImage As Image = Screener.Widget1.Image
                    Screener.Widget1.Image = Image.FromFile(WidgListBox1.SelectedItem)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drop handling as the first list, wired to WidgListBox2, WidgCount2 and Widget2.
    ''' </summary>
    Private Sub WidgListBox2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox2.DragDrop
        Try
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                WidgListBox2.Items.Add(val)
            Next
            If WidgListBox2.SelectedIndex = "-1" Then
                WidgListBox2.SelectedIndex = "0"
            End If
            ' The count label is refreshed on every drop, even one that adds the same path again.
            WidgCount2.Text = WidgListBox2.Items.Count

            If Screener.Visible Then
                Screener.Widget2.Image = Image.FromFile(WidgListBox2.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same file-only filter as the other lists; without an effect set here the drop handler above
    ''' never runs.
    ''' </summary>
    Private Sub WidgListBox2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox2.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same guarded reload as the first list, for Widget2.
    ''' </summary>
    Private Sub WidgListBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox2.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    Dim oldImage As Image = Screener.Widget2.Image
                    Screener.Widget2.Image = Image.FromFile(WidgListBox2.SelectedItem)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for the third list, feeding WidgCount3 and Widget3.
    ''' </summary>
    Private Sub WidgListBox3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox3.DragDrop
        Try
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                WidgListBox3.Items.Add(val)
            Next
            If WidgListBox3.SelectedIndex = "-1" Then
                WidgListBox3.SelectedIndex = "0"
            End If
            WidgCount3.Text = WidgListBox3.Items.Count

            If Screener.Visible Then
                Screener.Widget3.Image = Image.FromFile(WidgListBox3.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-only drag filter for the third list.
    ''' </summary>
    Private Sub WidgListBox3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selection reload for Widget3. The previous image is disposed only after the new one is in
    ''' place.
    ''' </summary>
    Private Sub WidgListBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox3.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    Dim oldImage As Image = Screener.Widget3.Image
                    Screener.Widget3.Image = Image.FromFile(WidgListBox3.SelectedItem)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for the fourth list, feeding WidgCount4 and Widget4.
    ''' </summary>
    Private Sub WidgListBox4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox4.DragDrop
        Try
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                WidgListBox4.Items.Add(val)
            Next
            If WidgListBox4.SelectedIndex = "-1" Then
                WidgListBox4.SelectedIndex = "0"
            End If
            WidgCount4.Text = WidgListBox4.Items.Count

            If Screener.Visible Then
                Screener.Widget4.Image = Image.FromFile(WidgListBox4.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-only drag filter for the fourth list.
    ''' </summary>
    Private Sub WidgListBox4_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox4.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selection reload for Widget4, gated by WidgActivation and Screener being visible.
    ''' </summary>
    Private Sub WidgListBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox4.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    Dim oldImage As Image = Screener.Widget4.Image
                    Screener.Widget4.Image = Image.FromFile(WidgListBox4.SelectedItem)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for the fifth list, feeding WidgCount5 and Widget5.
    ''' </summary>
    Private Sub WidgListBox5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox5.DragDrop
        Try
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                WidgListBox5.Items.Add(val)
            Next
            If WidgListBox5.SelectedIndex = "-1" Then
                WidgListBox5.SelectedIndex = "0"
            End If
            WidgCount5.Text = WidgListBox5.Items.Count

            If Screener.Visible Then
                Screener.Widget5.Image = Image.FromFile(WidgListBox5.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-only drag filter for the fifth list.
    ''' </summary>
    Private Sub WidgListBox5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox5.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selection reload for Widget5. A failed load leaves the old picture in place.
    ''' </summary>
    Private Sub WidgListBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox5.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    Dim oldImage As Image = Screener.Widget5.Image
                    Screener.Widget5.Image = Image.FromFile(WidgListBox5.SelectedItem)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for the sixth list, feeding WidgCount6 and Widget6.
    ''' </summary>
    Private Sub WidgListBox6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox6.DragDrop
        Try
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                WidgListBox6.Items.Add(val)
            Next
            If WidgListBox6.SelectedIndex = "-1" Then
                WidgListBox6.SelectedIndex = "0"
            End If
            WidgCount6.Text = WidgListBox6.Items.Count

            If Screener.Visible Then
                Screener.Widget6.Image = Image.FromFile(WidgListBox6.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-only drag filter for the sixth list.
    ''' </summary>
    Private Sub WidgListBox6_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox6.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selection reload for Widget6, with extra identity checks on which previous image may be
    ''' disposed.
    ''' </summary>
    Private Sub WidgListBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox6.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    ' The old image is captured before the assignment, so the checks below compare
                    ' against the picture that was showing, not the newly loaded one.
                    Dim oldImage As Image = Screener.Widget6.Image
                    Screener.Widget6.Image = Image.FromFile(WidgListBox6.SelectedItem)
                    ' A drop on the widget loads by ImageLocation and can leave its loading or error
                    ' picture showing; those are kept for later loads, not disposed.
                    If oldImage IsNot Nothing AndAlso oldImage IsNot Screener.Widget6.InitialImage AndAlso oldImage IsNot Screener.Widget6.ErrorImage Then
                        ' The comparisons are by reference: only the exact InitialImage or
                        ' ErrorImage objects are spared, and any other previous image is disposed.
                        oldImage.Dispose()
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for the seventh list, feeding WidgCount7 and Widget7.
    ''' </summary>
    Private Sub WidgListBox7_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox7.DragDrop
        Try
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                WidgListBox7.Items.Add(val)
            Next
            If WidgListBox7.SelectedIndex = "-1" Then
                WidgListBox7.SelectedIndex = "0"
            End If
            WidgCount7.Text = WidgListBox7.Items.Count

            If Screener.Visible Then
                Screener.Widget7.Image = Image.FromFile(WidgListBox7.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-only drag filter for the seventh list.
    ''' </summary>
    Private Sub WidgListBox7_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox7.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selection reload for Widget7, sparing the widget's InitialImage and ErrorImage objects from
    ''' disposal.
    ''' </summary>
    Private Sub WidgListBox7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox7.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    Dim oldImage As Image = Screener.Widget7.Image
                    Screener.Widget7.Image = Image.FromFile(WidgListBox7.SelectedItem)
                    ' A drop on the widget loads by ImageLocation and can leave its loading or error
                    ' picture showing; those are kept for later loads, not disposed.
                    If oldImage IsNot Nothing AndAlso oldImage IsNot Screener.Widget7.InitialImage AndAlso oldImage IsNot Screener.Widget7.ErrorImage Then
                        oldImage.Dispose()
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for the eighth list, feeding WidgCount8 and Widget8.
    ''' </summary>
    Private Sub WidgListBox8_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox8.DragDrop
        Try
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim val As String
            For Each val In s
                WidgListBox8.Items.Add(val)
            Next
            If WidgListBox8.SelectedIndex = "-1" Then
                WidgListBox8.SelectedIndex = "0"
            End If
            WidgCount8.Text = WidgListBox8.Items.Count

            If Screener.Visible Then
                Screener.Widget8.Image = Image.FromFile(WidgListBox8.SelectedItem)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-only drag filter for the eighth list.
    ''' </summary>
    Private Sub WidgListBox8_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WidgListBox8.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selection reload for Widget8, following the same disposal rules as lists six and seven.
    ''' </summary>
    Private Sub WidgListBox8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgListBox8.SelectedIndexChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    Dim oldImage As Image = Screener.Widget8.Image
                    Screener.Widget8.Image = Image.FromFile(WidgListBox8.SelectedItem)
                    ' A drop on the widget loads by ImageLocation and can leave its loading or error
                    ' picture showing; those are kept for later loads, not disposed.
                    If oldImage IsNot Nothing AndAlso oldImage IsNot Screener.Widget8.InitialImage AndAlso oldImage IsNot Screener.Widget8.ErrorImage Then
                        oldImage.Dispose()
                    End If
                End If
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Shows or hides Widget1 to match the checkbox and starts or stops Timer307 with it, so the
    ''' timer runs only while the widget is on. An empty widgtme1 first gets the default 5. Both
    ''' branches then perform the same toggle, so filling the default is their only difference. Text
    ''' made only of spaces is not empty and gets no default.
    ''' </summary>
    Private Sub WidgSelect1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgSelect1.CheckedChanged
        Try
            If widgtme1.Text = "" Then
                widgtme1.Text = "5"
                If WidgSelect1.CheckState = CheckState.Checked Then
                    Screener.Widget1.Visible = True
                    ' Starting a Windows Forms timer that is already running has no further
                    ' effect, so repeated checks need no guard.
                    Me.Timer307.Start()
                Else
                    Screener.Widget1.Visible = False
                    Me.Timer307.Stop()
                End If

            Else
                If WidgSelect1.CheckState = CheckState.Checked Then
                    Screener.Widget1.Visible = True
                    Me.Timer307.Start()
                Else
                    Screener.Widget1.Visible = False
                    Me.Timer307.Stop()
                End If
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' RandomPicMvmnts1 and PicListRepeat1 exclude each other: checking either one clears the
    ''' other. Clearing the partner raises its CheckedChanged, but that handler then sees an
    ''' unchecked box and does nothing, so the pair never loops.
    ''' </summary>
    Private Sub RandomPicMvmnts1_CheckedChanged(sender As Object, e As EventArgs) Handles RandomPicMvmnts1.CheckedChanged
        Try
            If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                PicListRepeat1.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same exclusion for the second pair, clearing PicListRepeat2.
    ''' </summary>
    Private Sub RandomPicMvmnts2_CheckedChanged(sender As Object, e As EventArgs) Handles RandomPicMvmnts2.CheckedChanged
        Try
            If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                PicListRepeat2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Other half of the first pair: checking PicListRepeat1 clears RandomPicMvmnts1, and
    ''' unchecking it leaves RandomPicMvmnts1 alone.
    ''' </summary>
    Private Sub PicListRepeat1_CheckedChanged(sender As Object, e As EventArgs) Handles PicListRepeat1.CheckedChanged
        Try
            If PicListRepeat1.CheckState = CheckState.Checked Then
                RandomPicMvmnts1.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Other half of the second pair, clearing RandomPicMvmnts2.
    ''' </summary>
    Private Sub PicListRepeat2_CheckedChanged(sender As Object, e As EventArgs) Handles PicListRepeat2.CheckedChanged
        Try
            If PicListRepeat2.CheckState = CheckState.Checked Then
                RandomPicMvmnts2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Same toggle as WidgSelect1, for Widget2 and Timer308, with default 6. Across these handlers
    ''' the default is the widget number plus four: widget 1 gives 5, widget 2 gives 6, and so on up
    ''' to widget 7, which gives 11.
    ''' </summary>
    Private Sub WidgSelect2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgSelect2.CheckedChanged
        Try
            If widgtme2.Text = "" Then
                widgtme2.Text = "6"
                If WidgSelect2.CheckState = CheckState.Checked Then
                    Screener.Widget2.Visible = True
                    Me.Timer308.Start()
                Else
                    Screener.Widget2.Visible = False
                    Me.Timer308.Stop()
                End If

            Else
                If WidgSelect2.CheckState = CheckState.Checked Then
                    Screener.Widget2.Visible = True
                    Me.Timer308.Start()
                Else
                    Screener.Widget2.Visible = False
                    Me.Timer308.Stop()
                End If
            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Toggle for Widget3 and Timer309, with default 7 when widgtme3 is empty.
    ''' </summary>
    Private Sub WidgSelect3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgSelect3.CheckedChanged
        Try
            If widgtme3.Text = "" Then
                widgtme3.Text = "7"
                If WidgSelect3.CheckState = CheckState.Checked Then
                    Screener.Widget3.Visible = True
                    Me.Timer309.Start()
                Else
                    Screener.Widget3.Visible = False
                    Me.Timer309.Stop()
                End If

            Else
                If WidgSelect3.CheckState = CheckState.Checked Then
                    Screener.Widget3.Visible = True
                    Me.Timer309.Start()
                Else
                    Screener.Widget3.Visible = False
                    Me.Timer309.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Toggle for Widget4 and Timer310, with default 8 when widgtme4 is empty.
    ''' </summary>
    Private Sub WidgSelect4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgSelect4.CheckedChanged
        Try
            If widgtme4.Text = "" Then
                widgtme4.Text = "8"
                If WidgSelect4.CheckState = CheckState.Checked Then
                    Screener.Widget4.Visible = True
                    Me.Timer310.Start()
                Else
                    Screener.Widget4.Visible = False
                    Me.Timer310.Stop()
                End If

            Else
                If WidgSelect4.CheckState = CheckState.Checked Then
                    Screener.Widget4.Visible = True
                    Me.Timer310.Start()
                Else
                    Screener.Widget4.Visible = False
                    Me.Timer310.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Toggle for Widget5 and Timer311, with default 9 when widgtme5 is empty.
    ''' </summary>
    Private Sub WidgSelect5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgSelect5.CheckedChanged
        Try
            If widgtme5.Text = "" Then
                widgtme5.Text = "9"
                If WidgSelect5.CheckState = CheckState.Checked Then
                    Screener.Widget5.Visible = True
                    Me.Timer311.Start()
                Else
                    Screener.Widget5.Visible = False
                    Me.Timer311.Stop()
                End If

            Else
                If WidgSelect5.CheckState = CheckState.Checked Then
                    Screener.Widget5.Visible = True
                    Me.Timer311.Start()
                Else
                    Screener.Widget5.Visible = False
                    Me.Timer311.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Toggle for Widget6 and Timer312, with default 10 when widgtme6 is empty.
    ''' </summary>
    Private Sub WidgSelect6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgSelect6.CheckedChanged

        Try
            If widgtme6.Text = "" Then
                widgtme6.Text = "10"
                If WidgSelect6.CheckState = CheckState.Checked Then
                    Screener.Widget6.Visible = True
                    Me.Timer312.Start()
                Else
                    Screener.Widget6.Visible = False
                    Me.Timer312.Stop()
                End If

            Else
                If WidgSelect6.CheckState = CheckState.Checked Then
                    Screener.Widget6.Visible = True
                    Me.Timer312.Start()
                Else
                    Screener.Widget6.Visible = False
                    Me.Timer312.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Toggle for Widget7 and Timer313, with default 11 when widgtme7 is empty. If Screener cannot
    ''' be reached, the Catch swallows the error, leaving the timer state unchanged but any default
    ''' already filled in.
    ''' </summary>
    Private Sub WidgSelect7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgSelect7.CheckedChanged
        Try
            If widgtme7.Text = "" Then
                widgtme7.Text = "11"
                If WidgSelect7.CheckState = CheckState.Checked Then
                    Screener.Widget7.Visible = True
                    Me.Timer313.Start()
                Else
                    Screener.Widget7.Visible = False
                    Me.Timer313.Stop()
                End If

            Else
                If WidgSelect7.CheckState = CheckState.Checked Then
                    Screener.Widget7.Visible = True
                    Me.Timer313.Start()
                Else
                    Screener.Widget7.Visible = False
                    Me.Timer313.Stop()
                End If
            End If
        Catch
        End Try
    End Sub


End Class

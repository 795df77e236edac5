' Manages the media lists: double-clicking lists six to eight plays a track, dropping files onto
' those lists fills them, and the Add buttons for lists one to seven load files through a dialog.
' Each list is tied to its own SelQty text box, which holds the item count, and, for lists six to
' eight, to a volume track bar, an embedded media player and a pair of timers. Playback either
' takes the clicked entry or, when PlayInRndmMode is checked, a random index drawn from zero up to
' the count in SelQty. If starting a track throws, the Catch block moves on to the next entry.
' Every path that adds items rewrites SelQty afterwards, because random mode reads its range back
' from that text. The Add handlers share one OpenFileDialog1 and one TransitionList.
Option Compare Text
Imports System
Imports System.Security
Imports Microsoft.Win32
Imports AxWMPLib
Imports WMPLib
Imports System.Windows.Forms
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Media


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


#Region "sndmedia CreateListBox DoubleClick"

    ''' <summary>
    ''' Plays from list six on CreatePic14's AxWindowsMediaPlayer1 and starts Timer115 and Timer123.
    ''' Any exception in the selection or playback steps is handled by the Catch block. An exception
    ''' raised inside the Catch block itself is not caught here and leaves the handler.
    ''' </summary>
    Public Sub CreateListBox6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateListBox6.DoubleClick
        Try

            ' With no selection nothing plays. This also stops a double-click on an empty list.
            If CreateListBox6.SelectedIndex < 0 Then Exit Sub

            MutePlayer6.CheckState = CheckState.Unchecked

            If PlayInRndmMode.CheckState = CheckState.Checked Then

                Dim Num As Integer
                ' Seeding from a fresh Guid's hash gives each click a different seed, even when
                ' two Random objects are created within the same clock tick.
                Dim rdm6 As New Random(Guid.NewGuid().GetHashCode())
                Num = rdm6.Next(0, CInt(SelQty6.Text))

                ' The random pick replaces the entry that was double-clicked. In random mode the
                ' clicked entry only serves to pass the guard above.
                CreateListBox6.SelectedIndex = Num

                ' The volume is set before the URL, so the new track begins at the track bar's
                ' level.
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value

                ' Assigning URL loads the file into the player. SelectedItem is an Object, and
                ' here it is converted to the String path that was stored by Add or DragDrop.
                CreatePic14.AxWindowsMediaPlayer1.URL = Me.CreateListBox6.SelectedItem

                ' Both timers start on every new track and stop together only in the Catch branch
                ' when the count is zero or no next entry exists.
                Timer115.Start()
                Timer123.Start()


            Else

                ' In sequential mode the double-clicked entry itself is played.
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value

                CreatePic14.AxWindowsMediaPlayer1.URL = Me.CreateListBox6.SelectedItem

                Timer115.Start()
                Timer123.Start()

            End If

        Catch ex As Exception
            ' When starting playback throws, the entry after the current selection is tried if the
            ' count is above zero and such an entry exists. Otherwise both timers stop instead. Val
            ' reads a count that is not yet a number as 0 instead of throwing here.
            If Val(SelQty6.Text) > 0 AndAlso CreateListBox6.SelectedIndex + 1 < CreateListBox6.Items.Count Then

                ' The retry keeps the same volume and timer pair as the normal path. It moves
                ' forward by exactly one entry and does not loop on repeated failures.
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value

                Me.CreateListBox6.SelectedIndex = CreateListBox6.SelectedIndex + 1

                CreatePic14.AxWindowsMediaPlayer1.URL = Me.CreateListBox6.SelectedItem
                Timer115.Start()
                Timer123.Start()

            Else
                ' With no later entry, or a count of zero, both timers stop so that neither keeps
                ' running for a list that cannot play.
                Timer115.Stop()
                Timer123.Stop()

            End If
        End Try

    End Sub

    ''' <summary>
    ''' Appends the dropped file paths to list six. Data that is not a file drop gives Nothing from
    ''' GetData. The For Each then throws, the empty Catch swallows it, and the list and count are
    ''' left unchanged.
    ''' </summary>
    Public Sub CreateListBox6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreateListBox6.DragDrop
        Try

            Dim items As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())

            Dim tmp As String

            ' Paths are appended in the order they were dropped, and duplicates of existing
            ' entries are not filtered out.
            For Each tmp In items

                CreateListBox6.Items.Add(tmp)

            Next

            ' The count is refreshed after appending, so the next random pick covers the new items
            ' as well.
            SelQty6.Text = CStr(CreateListBox6.Items.Count)

            ' The string literal is converted to the number -1 for this comparison. The first
            ' entry is selected only when nothing is selected yet, so an existing selection
            ' survives a drop.
            If CreateListBox6.SelectedIndex = "-1" Then
                CreateListBox6.SelectedIndex = "0"
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Only file drops get a drop effect. For other data the effect is left as it is, so those
    ''' drops are not offered.
    ''' </summary>
    Public Sub CreateListBox6_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreateListBox6.DragOver

        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as list six, but using SelQty7, SoundMediaTrackBar7, CreatePic15's
    ''' AxWindowsMediaPlayer1 and the Timer116 and Timer124 pair. The shared PlayInRndmMode box
    ''' decides random or sequential mode for every list.
    ''' </summary>
    Public Sub CreateListBox7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateListBox7.DoubleClick
        Try

            If CreateListBox7.SelectedIndex < 0 Then Exit Sub

            MutePlayer7.CheckState = CheckState.Unchecked

            If PlayInRndmMode.CheckState = CheckState.Checked Then

                Dim Num As Integer
                Dim rdm7 As New Random(Guid.NewGuid().GetHashCode())
                Num = rdm7.Next(0, CInt(SelQty7.Text))

                CreateListBox7.SelectedIndex = Num

                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value

                CreatePic15.AxWindowsMediaPlayer1.URL = Me.CreateListBox7.SelectedItem

                ' Timer116 and Timer124 always start and stop together, in every branch of this
                ' handler.
                Timer116.Start()
                Timer124.Start()


            Else

                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value

                CreatePic15.AxWindowsMediaPlayer1.URL = Me.CreateListBox7.SelectedItem

                Timer116.Start()
                Timer124.Start()

            End If

        Catch ex As Exception
            ' Val reads a non-numeric count as 0, so this test does not throw a second time. The
            ' next entry is tried only when one exists below Items.Count.
            If Val(SelQty7.Text) > 0 AndAlso CreateListBox7.SelectedIndex + 1 < CreateListBox7.Items.Count Then

                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value

                Me.CreateListBox7.SelectedIndex = CreateListBox7.SelectedIndex + 1

                CreatePic15.AxWindowsMediaPlayer1.URL = Me.CreateListBox7.SelectedItem
                Timer116.Start()
                Timer124.Start()

            Else
                Timer116.Stop()
                Timer124.Stop()

            End If
        End Try

    End Sub

    ''' <summary>
    ''' Appends dropped paths to list seven and refreshes SelQty7, using the same Nothing handling
    ''' and first-entry selection as list six.
    ''' </summary>
    Public Sub CreateListBox7_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreateListBox7.DragDrop
        Try

            Dim items As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())

            Dim tmp As String

            For Each tmp In items

                CreateListBox7.Items.Add(tmp)

            Next

            SelQty7.Text = CStr(CreateListBox7.Items.Count)

            ' An existing selection is kept. Only an unselected list jumps to its first entry.
            If CreateListBox7.SelectedIndex = "-1" Then
                CreateListBox7.SelectedIndex = "0"
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Accepts file drops on list seven. Other data gets no effect set here.
    ''' </summary>
    Public Sub CreateListBox7_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreateListBox7.DragOver

        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as lists six and seven, but playback goes through the cmplayer1 member of
    ''' CreatePic16 instead of AxWindowsMediaPlayer1. It uses SelQty8, SoundMediaTrackBar8 and the
    ''' Timer117 and Timer125 pair.
    ''' </summary>
    Public Sub CreateListBox8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateListBox8.DoubleClick
        Try

            If CreateListBox8.SelectedIndex < 0 Then Exit Sub

            MutePlayer8.CheckState = CheckState.Unchecked

            If PlayInRndmMode.CheckState = CheckState.Checked Then

                Dim Num As Integer
                Dim rdm8 As New Random(Guid.NewGuid().GetHashCode())
                ' An empty or non-numeric SelQty8 makes CInt throw, so control goes straight to
                ' the Catch block before any track is chosen.
                Num = rdm8.Next(0, CInt(SelQty8.Text))

                CreateListBox8.SelectedIndex = Num

                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value

                CreatePic16.cmplayer1.URL = Me.CreateListBox8.SelectedItem

                Timer117.Start()
                Timer125.Start()

            Else
                ' Sequential mode plays the clicked entry at the volume set on track bar eight.
                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value

                CreatePic16.cmplayer1.URL = Me.CreateListBox8.SelectedItem

                Timer117.Start()
                Timer125.Start()

            End If

        Catch ex As Exception

            ' When the count is positive and an entry follows the selection, that entry is tried
            ' next. Otherwise the timer pair is stopped.
            If Val(SelQty8.Text) > 0 AndAlso CreateListBox8.SelectedIndex + 1 < CreateListBox8.Items.Count Then

                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value

                Me.CreateListBox8.SelectedIndex = CreateListBox8.SelectedIndex + 1

                CreatePic16.cmplayer1.URL = Me.CreateListBox8.SelectedItem

                Timer117.Start()
                Timer125.Start()

            Else

                Timer117.Stop()
                Timer125.Stop()

            End If
        End Try

    End Sub

    ''' <summary>
    ''' Appends dropped paths to list eight. The count is rewritten only when every path was added
    ''' without an exception.
    ''' </summary>
    Public Sub CreateListBox8_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreateListBox8.DragDrop
        Try

            Dim items As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())

            Dim tmp As String

            For Each tmp In items

                CreateListBox8.Items.Add(tmp)

            Next

            SelQty8.Text = CStr(CreateListBox8.Items.Count)

            ' Selects the first entry only when none is selected.
            If CreateListBox8.SelectedIndex = "-1" Then
                CreateListBox8.SelectedIndex = "0"
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Marks file drops on list eight as accepted, and leaves other data without an effect.
    ''' </summary>
    Public Sub CreateListBox8_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreateListBox8.DragOver

        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
#End Region


#Region "SoundMedia Add"

    ''' <summary>
    ''' Loads files into list one through the shared OpenFileDialog1. When the list already held
    ''' items, the new paths are also copied into TransitionList. When the list was empty,
    ''' TransitionList stays empty after the click.
    ''' </summary>
    Public Sub SoundMediaAdd1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundMediaAdd1.Click
        Try

            ' TransitionList is emptied before the dialog opens, so a cancelled dialog still
            ' leaves it empty. All Add handlers clear the same list, so it only ever holds files
            ' from the latest click.
            Me.TransitionList.Items.Clear()

            If CreateListBox1.Items.Count = 0 Then

                Try
                    ' Multiselect is set on each click because Reset after a cancel returns the
                    ' dialog to its defaults, which turns multiselect off.
                    Me.OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        ' Reset also clears FileName, Filter and the other dialog properties, so
                        ' nothing from a cancelled pick carries over to the next Add button.
                        OpenFileDialog1.Reset()
                        ' Exit Sub leaves the whole method from inside the nested Try, so the
                        ' count and selection stay unchanged.
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String
                    ' FileNames holds every chosen path, in the order the dialog returns them.
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox1.Items.Add(tmp)
                    Next


                    ' The count text is kept equal to Items.Count, and random playback reads its
                    ' range from it.
                    SelQty1.Text = CStr(CreateListBox1.Items.Count)

                    If CreateListBox1.SelectedIndex = "-1" Then
                        CreateListBox1.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try
            Else
                ' This branch runs when list one already has entries. Only the newly chosen paths
                ' go into TransitionList, not the earlier ones.
                Me.TransitionList.Items.Clear()

                Try
                    Me.OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String

                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox1.Items.Add(tmp)
                        ' Each path is added to both lists in the same order, so TransitionList
                        ' matches the tail of list one.
                        TransitionList.Items.Add(tmp)
                    Next

                    ' After a second load the count covers both old and new entries, even though
                    ' TransitionList holds only the new ones.
                    SelQty1.Text = CStr(CreateListBox1.Items.Count)

                    If CreateListBox1.SelectedIndex = "-1" Then
                        ' Selects the first entry only when the list had no selection, so a
                        ' current track choice is kept.
                        CreateListBox1.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow for list two and SelQty2. New paths are mirrored into TransitionList only
    ''' when the list already had items.
    ''' </summary>
    Public Sub SoundMediaAdd2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundMediaAdd2.Click
        Try

            Me.TransitionList.Items.Clear()

            ' An empty list takes the first branch, which leaves TransitionList empty after the
            ' load.
            If CreateListBox2.Items.Count = 0 Then

                Try
                    Me.OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox2.Items.Add(tmp)
                    Next


                    SelQty2.Text = CStr(CreateListBox2.Items.Count)

                    If CreateListBox2.SelectedIndex = "-1" Then
                        CreateListBox2.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try
            Else
                Me.TransitionList.Items.Clear()

                Try
                    Me.OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String

                    ' The appended paths are mirrored into TransitionList in dialog order.
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox2.Items.Add(tmp)
                        TransitionList.Items.Add(tmp)
                    Next

                    SelQty2.Text = CStr(CreateListBox2.Items.Count)

                    If CreateListBox2.SelectedIndex = "-1" Then
                        CreateListBox2.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow for list three and SelQty3, sharing OpenFileDialog1 and TransitionList with
    ''' the other Add buttons.
    ''' </summary>
    Public Sub SoundMediaAdd3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundMediaAdd3.Click
        Try

            Me.TransitionList.Items.Clear()

            If CreateListBox3.Items.Count = 0 Then

                Try
                    Me.OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        ' A cancel resets the shared dialog, so the next Add button to open it
                        ' starts from default settings.
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox3.Items.Add(tmp)
                    Next


                    SelQty3.Text = CStr(CreateListBox3.Items.Count)

                    If CreateListBox3.SelectedIndex = "-1" Then
                        CreateListBox3.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try
            Else
                Me.TransitionList.Items.Clear()

                Try
                    Me.OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String

                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox3.Items.Add(tmp)
                        TransitionList.Items.Add(tmp)
                    Next

                    ' The count is rewritten after the additions so that later random picks on
                    ' list three include them.
                    SelQty3.Text = CStr(CreateListBox3.Items.Count)

                    If CreateListBox3.SelectedIndex = "-1" Then
                        CreateListBox3.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow for list four and SelQty4, sharing the dialog and TransitionList.
    ''' </summary>
    Public Sub SoundMediaAdd4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundMediaAdd4.Click
        Try

            Me.TransitionList.Items.Clear()

            If CreateListBox4.Items.Count = 0 Then

                Try
                    Me.OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox4.Items.Add(tmp)
                    Next


                    SelQty4.Text = CStr(CreateListBox4.Items.Count)

                    If CreateListBox4.SelectedIndex = "-1" Then
                        CreateListBox4.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try
            Else
                Me.TransitionList.Items.Clear()

                Try
                    Me.OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String

                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox4.Items.Add(tmp)
                        ' TransitionList receives only the paths chosen in this click, because it
                        ' was cleared at the start of the handler.
                        TransitionList.Items.Add(tmp)
                    Next

                    SelQty4.Text = CStr(CreateListBox4.Items.Count)

                    If CreateListBox4.SelectedIndex = "-1" Then
                        CreateListBox4.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow for list five and SelQty5.
    ''' </summary>
    Public Sub SoundMediaAdd5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundMediaAdd5.Click
        Try

            Me.TransitionList.Items.Clear()

            If CreateListBox5.Items.Count = 0 Then

                Try
                    Me.OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox5.Items.Add(tmp)
                    Next


                    SelQty5.Text = CStr(CreateListBox5.Items.Count)

                    If CreateListBox5.SelectedIndex = "-1" Then
                        CreateListBox5.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try
            Else
                Me.TransitionList.Items.Clear()

                Try
                    Me.OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String

                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox5.Items.Add(tmp)
                        TransitionList.Items.Add(tmp)
                    Next

                    ' The count is updated from Items.Count, not from the number of files chosen,
                    ' so it also includes earlier entries.
                    SelQty5.Text = CStr(CreateListBox5.Items.Count)

                    If CreateListBox5.SelectedIndex = "-1" Then
                        CreateListBox5.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow for list six. The SelQty6 value written here sets the upper bound of the
    ''' random pick in CreateListBox6_DoubleClick.
    ''' </summary>
    Public Sub SoundMediaAdd6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundMediaAdd6.Click
        Try

            Me.TransitionList.Items.Clear()

            If CreateListBox6.Items.Count = 0 Then

                Try
                    Me.OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox6.Items.Add(tmp)
                    Next


                    ' When this count matches the item count, every random index on list six falls
                    ' inside the list.
                    SelQty6.Text = CStr(CreateListBox6.Items.Count)

                    If CreateListBox6.SelectedIndex = "-1" Then
                        CreateListBox6.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try
            Else
                Me.TransitionList.Items.Clear()

                Try
                    Me.OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String

                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox6.Items.Add(tmp)
                        TransitionList.Items.Add(tmp)
                    Next

                    SelQty6.Text = CStr(CreateListBox6.Items.Count)

                    If CreateListBox6.SelectedIndex = "-1" Then
                        CreateListBox6.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow for list seven. SelQty7 feeds the random pick and the retry test in
    ''' CreateListBox7_DoubleClick.
    ''' </summary>
    Public Sub SoundMediaAdd7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundMediaAdd7.Click
        Try

            Me.TransitionList.Items.Clear()

            If CreateListBox7.Items.Count = 0 Then

                Try
                    Me.OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String
                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox7.Items.Add(tmp)
                    Next


                    SelQty7.Text = CStr(CreateListBox7.Items.Count)

                    If CreateListBox7.SelectedIndex = "-1" Then
                        CreateListBox7.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try
            Else
                Me.TransitionList.Items.Clear()

                Try
                    Me.OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                    End If
                    Dim tmp As String

                    For Each tmp In OpenFileDialog1.FileNames()
                        CreateListBox7.Items.Add(tmp)
                        ' Paths go to list seven and TransitionList in the same order.
                        TransitionList.Items.Add(tmp)
                    Next

                    SelQty7.Text = CStr(CreateListBox7.Items.Count)

                    If CreateListBox7.SelectedIndex = "-1" Then
                        ' Selecting the first entry lets a later double-click play at once without
                        ' choosing a track manually.
                        CreateListBox7.SelectedIndex = "0"
                    End If


                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub
#End Region

End Class

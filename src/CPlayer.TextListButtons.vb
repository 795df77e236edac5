' Runs the per-slot controls for the form's numbered text lists. Slots 4 to 8 take new entries
' from their input boxes. Slots 2 to 8 can drop their selected entry. The shared FontDialog1 and
' ColorDialog1 restyle each slot's MovingText label, and also its CreateText pop-out when
' ExtendTextsToPopOuts is checked. Save buttons write a slot's selected entry to the user setting
' numbered 16 above the slot, and a reset blanks djpic17 to djpic24. Slot 1 is rotated by
' Timer205, which TextSelectBox1 starts and stops. Each handler swallows failures at whatever step
' they occur, except that the timer stops and shows a message on unexpected errors.
Option Compare Text

Imports AxShockwaveFlashObjects
Imports WMPLib
Imports AxWMPLib
Imports System.Data.OleDb
Imports System.IO.Ports

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends the input text as a new entry, even an empty or repeated one, since the list keeps
    ''' duplicates. It then clears the input, refreshes the count box and selects the first entry if
    ''' nothing was selected. Example: an empty list given "Hello" ends with one entry, count "1"
    ''' and index 0 selected. A list already on index 2 keeps that selection. The slot's select box
    ''' is unchecked first, so the list is changed with that box off.
    ''' </summary>
    Public Sub TextAddBox4_Click(sender As System.Object, e As System.EventArgs) Handles TextAddBox4.Click
        Try

            TextSelectBox4.CheckState = CheckState.Unchecked

            TextListBox4.Items.Add(TextInputBox4.Text)

            TextInputBox4.Text = ""

            TextQtyBox4.Text = TextListBox4.Items.Count

            ' SelectedIndex is an Integer, so "-1" is converted to a number for the comparison and
            ' "0" to 0 for the assignment. Index 0 exists here because an entry was just added.
            If TextListBox4.SelectedIndex = "-1" Then
                TextListBox4.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as slot 4, on the slot 5 input, list, count and select controls.
    ''' </summary>
    Public Sub TextAddBox5_Click(sender As System.Object, e As System.EventArgs) Handles TextAddBox5.Click
        Try

            TextSelectBox5.CheckState = CheckState.Unchecked

            TextListBox5.Items.Add(TextInputBox5.Text)

            TextInputBox5.Text = ""

            TextQtyBox5.Text = TextListBox5.Items.Count

            If TextListBox5.SelectedIndex = "-1" Then
                TextListBox5.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as slot 4, on the slot 6 controls.
    ''' </summary>
    Public Sub TextAddBox6_Click(sender As System.Object, e As System.EventArgs) Handles TextAddBox6.Click
        Try

            TextSelectBox6.CheckState = CheckState.Unchecked

            TextListBox6.Items.Add(TextInputBox6.Text)

            TextInputBox6.Text = ""

            TextQtyBox6.Text = TextListBox6.Items.Count

            If TextListBox6.SelectedIndex = "-1" Then
                TextListBox6.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as slot 4, on the slot 7 controls.
    ''' </summary>
    Public Sub TextAddBox7_Click(sender As System.Object, e As System.EventArgs) Handles TextAddBox7.Click
        Try

            TextSelectBox7.CheckState = CheckState.Unchecked

            TextListBox7.Items.Add(TextInputBox7.Text)

            TextInputBox7.Text = ""

            TextQtyBox7.Text = TextListBox7.Items.Count

            If TextListBox7.SelectedIndex = "-1" Then
                TextListBox7.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as slot 4, on the slot 8 controls; the Integer count is turned into text when
    ''' assigned to the count box.
    ''' </summary>
    Public Sub TextAddBox8_Click(sender As System.Object, e As System.EventArgs) Handles TextAddBox8.Click
        Try

            TextSelectBox8.CheckState = CheckState.Unchecked

            TextListBox8.Items.Add(TextInputBox8.Text)

            TextInputBox8.Text = ""

            TextQtyBox8.Text = TextListBox8.Items.Count

            If TextListBox8.SelectedIndex = "-1" Then
                TextListBox8.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' When nothing is selected, SelectedIndex is -1 and RemoveAt throws before the count is
    ''' touched, so the catch leaves the list as it was. Example: with three entries and index 1
    ''' selected, that entry is removed, the count box shows 2 and index 0 becomes selected.
    ''' </summary>
    Public Sub TextSubtrBox2_Click(sender As System.Object, e As System.EventArgs) Handles TextSubtrBox2.Click

        Try

            ' RemoveAt deletes the selected entry itself, even when other entries hold the same
            ' text. Afterwards nothing is selected. The step below then reselects the first
            ' entry; on an emptied list that throws and is swallowed, leaving no selection.
            TextListBox2.Items.RemoveAt(TextListBox2.SelectedIndex)
            TextQtyBox2.Text = TextListBox2.Items.Count

            If TextListBox2.SelectedIndex = "-1" Then
                TextListBox2.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same removal as slot 2, on list 3. When the last entry is removed, the count box shows 0
    ''' before the reselect fails.
    ''' </summary>
    Public Sub TextSubtrBox3_Click(sender As System.Object, e As System.EventArgs) Handles TextSubtrBox3.Click

        Try

            TextListBox3.Items.RemoveAt(TextListBox3.SelectedIndex)
            TextQtyBox3.Text = TextListBox3.Items.Count

            If TextListBox3.SelectedIndex = "-1" Then
                TextListBox3.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same removal as slot 2, on list 4 and its count box.
    ''' </summary>
    Public Sub TextSubtrBox4_Click(sender As System.Object, e As System.EventArgs) Handles TextSubtrBox4.Click

        Try

            TextListBox4.Items.RemoveAt(TextListBox4.SelectedIndex)
            TextQtyBox4.Text = TextListBox4.Items.Count

            If TextListBox4.SelectedIndex = "-1" Then
                TextListBox4.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same removal as slot 2, on list 5 and its count box.
    ''' </summary>
    Public Sub TextSubtrBox5_Click(sender As System.Object, e As System.EventArgs) Handles TextSubtrBox5.Click

        Try

            TextListBox5.Items.RemoveAt(TextListBox5.SelectedIndex)
            TextQtyBox5.Text = TextListBox5.Items.Count

            If TextListBox5.SelectedIndex = "-1" Then
                TextListBox5.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same removal as slot 2, on list 6 and its count box.
    ''' </summary>
    Public Sub TextSubtrBox6_Click(sender As System.Object, e As System.EventArgs) Handles TextSubtrBox6.Click

        Try

            TextListBox6.Items.RemoveAt(TextListBox6.SelectedIndex)
            TextQtyBox6.Text = TextListBox6.Items.Count

            If TextListBox6.SelectedIndex = "-1" Then
                TextListBox6.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same removal as slot 2, on list 7 and its count box.
    ''' </summary>
    Public Sub TextSubtrBox7_Click(sender As System.Object, e As System.EventArgs) Handles TextSubtrBox7.Click

        Try

            TextListBox7.Items.RemoveAt(TextListBox7.SelectedIndex)
            TextQtyBox7.Text = TextListBox7.Items.Count

            If TextListBox7.SelectedIndex = "-1" Then
                TextListBox7.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same removal as slot 2, on list 8 and its count box.
    ''' </summary>
    Public Sub TextSubtrBox8_Click(sender As System.Object, e As System.EventArgs) Handles TextSubtrBox8.Click

        Try

            TextListBox8.Items.RemoveAt(TextListBox8.SelectedIndex)
            TextQtyBox8.Text = TextListBox8.Items.Count

            If TextListBox8.SelectedIndex = "-1" Then
                TextListBox8.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Applies the font picked in the shared FontDialog1 to MovingText2. It also applies it to the
    ''' CreateText2 pop-out's Text1 when ExtendTextsToPopOuts is checked. The checkbox is read only
    ''' at pick time, so checking it later does not copy this font across in this handler.
    ''' </summary>
    Public Sub TextSizeBox2_Click(sender As System.Object, e As System.EventArgs) Handles TextSizeBox2.Click
        Try

            If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                ' Cancel resets the shared FontDialog1 to its defaults, so the next slot's dialog
                ' does not open on this pick. The pop-out copy below runs only when a font was
                ' picked.
                FontDialog1.Reset()
            Else
                MovingText2.Font = FontDialog1.Font
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText2.Text1.Font = FontDialog1.Font
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as slot 2, for MovingText3 and CreateText3. FontDialog1 is not reset after a successful
    ''' pick, so the next slot's dialog opens on the last chosen font.
    ''' </summary>
    Public Sub TextSizeBox3_Click(sender As System.Object, e As System.EventArgs) Handles TextSizeBox3.Click
        Try

            If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                MovingText3.Font = FontDialog1.Font
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText3.Text1.Font = FontDialog1.Font
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same font handling as slot 2, for MovingText4 and CreateText4.
    ''' </summary>
    Public Sub TextSizeBox4_Click(sender As System.Object, e As System.EventArgs) Handles TextSizeBox4.Click
        Try

            If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                MovingText4.Font = FontDialog1.Font
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText4.Text1.Font = FontDialog1.Font
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same font handling as slot 2, for MovingText5 and CreateText5.
    ''' </summary>
    Public Sub TextSizeBox5_Click(sender As System.Object, e As System.EventArgs) Handles TextSizeBox5.Click
        Try

            If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                MovingText5.Font = FontDialog1.Font
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText5.Text1.Font = FontDialog1.Font
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same font handling as slot 2, for MovingText6 and CreateText6.
    ''' </summary>
    Public Sub TextSizeBox6_Click(sender As System.Object, e As System.EventArgs) Handles TextSizeBox6.Click
        Try

            If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                MovingText6.Font = FontDialog1.Font
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText6.Text1.Font = FontDialog1.Font
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same font handling as slot 2, for MovingText7 and CreateText7.
    ''' </summary>
    Public Sub TextSizeBox7_Click(sender As System.Object, e As System.EventArgs) Handles TextSizeBox7.Click
        Try

            If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                MovingText7.Font = FontDialog1.Font
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText7.Text1.Font = FontDialog1.Font
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same font handling as slot 2, for MovingText8 and CreateText8.
    ''' </summary>
    Public Sub TextSizeBox8_Click(sender As System.Object, e As System.EventArgs) Handles TextSizeBox8.Click
        Try

            If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                MovingText8.Font = FontDialog1.Font
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText8.Text1.Font = FontDialog1.Font
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Follows the font buttons' pattern, but ColorDialog1 sets ForeColor on MovingText2. When
    ''' ExtendTextsToPopOuts is checked, it also sets it on CreateText2.Text1.
    ''' </summary>
    Public Sub TextColorBox2_Click(sender As System.Object, e As System.EventArgs) Handles TextColorBox2.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ' Cancel resets the shared ColorDialog1 to its defaults. The pop-out copy below
                ' runs only when a color was picked.
                ColorDialog1.Reset()
            Else
                MovingText2.ForeColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText2.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ColorDialog1 is not reset after a successful pick, so the next slot's dialog opens on the
    ''' last chosen color.
    ''' </summary>
    Public Sub TextColorBox3_Click(sender As System.Object, e As System.EventArgs) Handles TextColorBox3.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText3.ForeColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText3.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same color handling as slot 2, for MovingText4 and CreateText4.
    ''' </summary>
    Public Sub TextColorBox4_Click(sender As System.Object, e As System.EventArgs) Handles TextColorBox4.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText4.ForeColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText4.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same color handling as slot 2, for MovingText5 and CreateText5.
    ''' </summary>
    Public Sub TextColorBox5_Click(sender As System.Object, e As System.EventArgs) Handles TextColorBox5.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText5.ForeColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText5.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same color handling as slot 2, for MovingText6 and CreateText6.
    ''' </summary>
    Public Sub TextColorBox6_Click(sender As System.Object, e As System.EventArgs) Handles TextColorBox6.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText6.ForeColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText6.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same color handling as slot 2, for MovingText7 and CreateText7.
    ''' </summary>
    Public Sub TextColorBox7_Click(sender As System.Object, e As System.EventArgs) Handles TextColorBox7.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText7.ForeColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText7.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same color handling as slot 2, for MovingText8 and CreateText8.
    ''' </summary>
    Public Sub TextColorBox8_Click(sender As System.Object, e As System.EventArgs) Handles TextColorBox8.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText8.ForeColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText8.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Stores the slot 2 list's selected entry in djpic18 and persists user settings with Save. It
    ''' then shows the stored value in TextSavedBox2 by reading the setting back. Slots map to
    ''' settings by adding 16: slot 2 is djpic18 and slot 8 is djpic24. With no selection,
    ''' SelectedItem is Nothing, and that is what gets stored.
    ''' </summary>
    Public Sub TextSaveBox2_Click(sender As System.Object, e As System.EventArgs) Handles TextSaveBox2.Click
        Try

            My.Settings.djpic18 = TextListBox2.SelectedItem
            My.Settings.Save()
            TextSavedBox2.Text = My.Settings.djpic18
            ' Chr(13) is a carriage return, so the English and Spanish words appear on separate
            ' lines with a blank line between them.
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", vbInformation, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 3 saves to djpic19 and shows it in TextSavedBox3.
    ''' </summary>
    Public Sub TextSaveBox3_Click(sender As System.Object, e As System.EventArgs) Handles TextSaveBox3.Click
        Try

            My.Settings.djpic19 = TextListBox3.SelectedItem
            My.Settings.Save()
            TextSavedBox3.Text = My.Settings.djpic19
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", vbInformation, "Pelnelia")


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 4 saves to djpic20 and shows it in TextSavedBox4.
    ''' </summary>
    Public Sub TextSaveBox4_Click(sender As System.Object, e As System.EventArgs) Handles TextSaveBox4.Click
        Try

            My.Settings.djpic20 = TextListBox4.SelectedItem
            My.Settings.Save()
            TextSavedBox4.Text = My.Settings.djpic20
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", vbInformation, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 5 saves to djpic21 and shows it in TextSavedBox5.
    ''' </summary>
    Public Sub TextSaveBox5_Click(sender As System.Object, e As System.EventArgs) Handles TextSaveBox5.Click
        Try

            My.Settings.djpic21 = TextListBox5.SelectedItem
            My.Settings.Save()
            TextSavedBox5.Text = My.Settings.djpic21
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", vbInformation, "Pelnelia")


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 6 saves to djpic22. If Save throws, the catch skips the readback and the message, so
    ''' TextSavedBox6 keeps its old text.
    ''' </summary>
    Public Sub TextSaveBox6_Click(sender As System.Object, e As System.EventArgs) Handles TextSaveBox6.Click
        Try

            My.Settings.djpic22 = TextListBox6.SelectedItem
            My.Settings.Save()
            TextSavedBox6.Text = My.Settings.djpic22
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", vbInformation, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 7 saves to djpic23 and shows it in TextSavedBox7.
    ''' </summary>
    Public Sub TextSaveBox7_Click(sender As System.Object, e As System.EventArgs) Handles TextSaveBox7.Click
        Try

            My.Settings.djpic23 = TextListBox7.SelectedItem
            My.Settings.Save()
            TextSavedBox7.Text = My.Settings.djpic23
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", vbInformation, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 8 saves to djpic24 and shows it in TextSavedBox8.
    ''' </summary>
    Public Sub TextSaveBox8_Click(sender As System.Object, e As System.EventArgs) Handles TextSaveBox8.Click
        Try

            My.Settings.djpic24 = TextListBox8.SelectedItem
            My.Settings.Save()
            TextSavedBox8.Text = My.Settings.djpic24
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", vbInformation, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Hides WebAndPicturesPanel by shrinking it to 0 by 0 and clearing Visible. Code that shows it
    ''' again must restore both the size and the visibility.
    ''' </summary>
    Public Sub CloseWebPagTexto1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) '//// Close Image panel. Cierra el panel de la imagen //////-
        Try
            WebAndPicturesPanel.Size = New System.Drawing.Size(0, 0)
            WebAndPicturesPanel.Visible = False

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Blanks the eight saved-text settings djpic17 to djpic24 and persists them in one Save. The
    ''' TextSavedBox displays are not touched here, so they keep showing the old values.
    ''' </summary>
    Public Sub TextResetAll1_Click(sender As System.Object, e As System.EventArgs)
        Try

            My.Settings.djpic17 = ""
            My.Settings.djpic18 = ""
            My.Settings.djpic19 = ""
            My.Settings.djpic20 = ""
            My.Settings.djpic21 = ""
            My.Settings.djpic22 = ""
            My.Settings.djpic23 = ""
            My.Settings.djpic24 = ""
            My.Settings.Save()
            MsgBox("Reseted" + Chr(13) + "Reseteado", vbInformation, "Pelnelia")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Starts Timer205 when TextSelectBox1 becomes checked and stops it when unchecked. An empty
    ''' TextTimingox1 is first filled with a default of 5 seconds. The interval is not set here, so
    ''' the first tick comes at the timer's current interval, and that tick sets it from the time
    ''' box. Example: checking with an empty box writes "5", and after the first tick the interval
    ''' is 5000 ms.
    ''' </summary>
    Public Sub TextSelectBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TextSelectBox1.CheckedChanged
        Try

            If TextTimingox1.Text = "" Then
                TextTimingox1.Text = "5"
                If TextSelectBox1.CheckState = CheckState.Checked Then
                    Timer205.Start()
                Else
                    Timer205.Stop()
                End If
            Else

                ' This branch starts or stops the timer exactly as the one above; the two differ
                ' only in the default fill.
                If TextSelectBox1.CheckState = CheckState.Checked Then
                    Timer205.Start()
                Else
                    Timer205.Stop()
                End If

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Moves the TextListBox1 selection once per tick while TextSelectBox1 is checked; a tick while
    ''' it is unchecked changes nothing. The interval is re-read from TextTimingox1 on every tick,
    ''' so an edited time applies from the next tick on.
    ''' </summary>
    Public Sub Timer205_Tick(sender As System.Object, e As System.EventArgs) Handles Timer205.Tick

        Try
            If TextSelectBox1.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = System.Windows.Forms.CheckState.Checked Then
                    ' CInt rounds to the nearest integer with ties going to even, so "2.5" gives
                    ' 2000 ms and "3.5" gives 4000 ms.
                    Timer205.Interval = CInt(TextTimingox1.Text) * 1000
                    Dim randomvalue As Integer
                    Dim r As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                    ' Next(0, n) returns 0 to n-1, so a count of 4 picks index 0, 1, 2 or 3. The
                    ' bound comes from TextQtyBox1 and is capped at the number of items in the
                    ' list. A new Random is created on each tick and seeded from a Guid.
                    randomvalue = r.Next(0, Math.Min(CInt(TextQtyBox1.Text()), TextListBox1.Items.Count))
                    ' On an empty list, Next(0, 0) returns 0, and setting index 0 then throws
                    ' ArgumentOutOfRangeException, which the first catch handles. The same index
                    ' can come up on consecutive ticks.
                    TextListBox1.SelectedIndex = randomvalue
                Else
                    Timer205.Interval = CInt(TextTimingox1.Text) * 1000
                    ' From no selection (-1) this moves to index 0. Example: with three entries at
                    ' index 2, the next tick asks for index 3, which throws and lands in the catch
                    ' below.
                    TextListBox1.SelectedIndex = TextListBox1.SelectedIndex + 1
                End If
            End If

        Catch exp As System.ArgumentOutOfRangeException When CInt(TextTimingox1.Text) > 0
            ' Stepping past the end of the list lands here; other failures, such as a non-numeric
            ' TextTimingox1 or a time below 1 s, which Interval refuses, are handled below. With a
            ' count above 0 and TextRepetirChk1 checked, rotation restarts at index 0; otherwise
            ' the timer stops. A count of 0 leaves the timer running and the selection unchanged.
            ' An empty or non-numeric count makes the comparison throw, and the inner Catch then
            ' leaves everything as it was.
            Try
                If (TextQtyBox1.Text > 0) Then
                    If (TextRepetirChk1.Checked = True) Then
                        TextListBox1.SelectedIndex = "0"
                        ' On restart the count box is reset to the number of entries, replacing
                        ' any lower count typed earlier.
                        TextQtyBox1.Text = TextListBox1.Items.Count
                        Timer205.Start()
                    Else
                        Timer205.Stop()
                    End If
                End If
            Catch
            End Try
        Catch exp As System.Exception
            ' The timer is stopped before the modal message, so no further ticks run and raise
            ' more messages while it is open.
            Timer205.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub
End Class

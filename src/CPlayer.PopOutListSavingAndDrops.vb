' Handles the second group of picture lists and one text list on the CPlayer form. Dropped files
' fill lists 9 to 13, and the selected path of lists 9 to 12 is shown in the pop-out pictures
' CreatePic1 to CreatePic4. Save dialogs write lists 10 to 16 and the text list out as plain text
' files, one entry per line. A drop that finds nothing selected selects the first entry, which
' raises SelectedIndexChanged and so loads that picture. The ExtendPicsToPopOuts check box,
' switched by ActivarSelectores2, decides whether lists 10 to 12 update their pop-outs; the djpic
' settings are written by TextSaveBox1 and cleared in bulk by ResetPicCol2. Every handler catches
' its own exceptions, but only the save handlers report a failure; Option Compare Text makes
' string comparisons in this file ignore case.
Option Compare Text

Imports System.IO

Imports System.Runtime.Serialization.Formatters.Binary

Imports System
Imports System.Windows.Forms
Imports System.ComponentModel


Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing

Imports Microsoft.Win32

Imports VB = Microsoft.VisualBasic


Imports System.Media
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design
Imports System.Web.UI
Imports System.Data.SqlClient
Imports System.Web.Mail
Imports System.Net.Mail
Imports System.Web.UI.Page
Imports System.Web.UI.Control

Imports System.Xml.Serialization
Imports System.Media.SoundPlayer

Imports Microsoft

Imports AxWMPLib
Imports WMPLib

Imports SHDocVw
Imports AxSHDocVw
Imports AxAcroPDFLib
Imports AxShockwaveFlashObjects

Imports System.CodeDom.Compiler
Imports Microsoft.VisualBasic

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the user confirms a file name in the dialog. It writes the list's entries into
    ''' that file in list order, one per line, replacing any file already at that path, so the file
    ''' can be read back line by line. Each entry goes out as its text form, which for dropped
    ''' entries is the full path. An empty list produces an empty file.
    ''' </summary>
    Public Sub SaveFileDialog21_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog21.FileOk
        Try
            Using listWriter As New System.IO.StreamWriter(SaveFileDialog21.FileName)
                Dim x As Integer
                ' With three entries the loop runs x = 0, 1, 2; with none, 0 To -1 runs zero times
                ' and only the empty file is created.
                For x = 0 To PictureListBox10.Items.Count - 1
                    listWriter.WriteLine(PictureListBox10.Items(x))
                Next
                ' End Using closes the file, which flushes the buffered lines to disk. If a write
                ' throws, it still closes the file and the Catch says it was not saved.
            End Using
            ' The message comes only after End Using has closed the file, so Saved is never
            ' reported while the file is still open; Chr(13) puts the English and Spanish words on
            ' separate lines.
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            ' ex.Message is added so the user sees the cause, such as a path that cannot be
            ' written.
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same save as the handler above, for the next list. SaveFileDialog22 pairs with
    ''' PictureListBox11, and the handlers down to SaveFileDialog27 keep this offset of eleven,
    ''' ending with PictureListBox16.
    ''' </summary>
    Public Sub SaveFileDialog22_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog22.FileOk
        Try
            Using listWriter As New System.IO.StreamWriter(SaveFileDialog22.FileName)
                Dim x As Integer
                For x = 0 To PictureListBox11.Items.Count - 1
                    listWriter.WriteLine(PictureListBox11.Items(x))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    Public Sub SaveFileDialog23_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog23.FileOk
        Try
            Using listWriter As New System.IO.StreamWriter(SaveFileDialog23.FileName)
                Dim x As Integer
                For x = 0 To PictureListBox12.Items.Count - 1
                    listWriter.WriteLine(PictureListBox12.Items(x))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    Public Sub SaveFileDialog24_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog24.FileOk
        Try
            Using listWriter As New System.IO.StreamWriter(SaveFileDialog24.FileName)
                Dim x As Integer
                For x = 0 To PictureListBox13.Items.Count - 1
                    listWriter.WriteLine(PictureListBox13.Items(x))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    Public Sub SaveFileDialog25_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog25.FileOk
        Try
            Using listWriter As New System.IO.StreamWriter(SaveFileDialog25.FileName)
                Dim x As Integer
                For x = 0 To PictureListBox14.Items.Count - 1
                    listWriter.WriteLine(PictureListBox14.Items(x))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    Public Sub SaveFileDialog26_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog26.FileOk
        Try
            Using listWriter As New System.IO.StreamWriter(SaveFileDialog26.FileName)
                Dim x As Integer
                For x = 0 To PictureListBox15.Items.Count - 1
                    listWriter.WriteLine(PictureListBox15.Items(x))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    Public Sub SaveFileDialog27_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog27.FileOk
        Try
            Using listWriter As New System.IO.StreamWriter(SaveFileDialog27.FileName)
                Dim x As Integer
                For x = 0 To PictureListBox16.Items.Count - 1
                    listWriter.WriteLine(PictureListBox16.Items(x))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Switches the group's picture selectors on or off together. Checking it also checks
    ''' ExtendPicsToPopOuts and enables PicChngeSel9 to PicChngeSel16. It restarts no timer and
    ''' re-checks no effect option; those stay off until the user turns them on. Unchecking takes
    ''' the whole group down, and because the SelectedIndexChanged handlers of lists 10 to 12 act
    ''' only while ExtendPicsToPopOuts is checked, those pop-outs then stop following their lists.
    ''' </summary>
    Public Sub ActivarSelectores2_CheckedChanged(sender As Object, e As EventArgs) Handles ActivarSelectores2.CheckedChanged
        Try
            If ActivarSelectores2.CheckState = CheckState.Checked Then
                ExtendPicsToPopOuts.CheckState = CheckState.Checked
                PicChngeSel9.Enabled = True
                PicChngeSel10.Enabled = True
                PicChngeSel11.Enabled = True
                PicChngeSel12.Enabled = True
                PicChngeSel13.Enabled = True
                PicChngeSel14.Enabled = True
                PicChngeSel15.Enabled = True
                PicChngeSel16.Enabled = True
            Else
                ExtendPicsToPopOuts.CheckState = CheckState.Unchecked
                ' Each selector is cleared before it is disabled, so none is left checked while
                ' the user cannot change it. Setting CheckState raises that control's own change
                ' events.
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

                ' The timers are stopped in four blocks. Stop on a timer that is already stopped
                ' has no effect, so unchecking twice does no harm.
                Timer198.Stop()
                Timer199.Stop()
                Timer200.Stop()
                Timer201.Stop()

                Timer245.Stop()
                Timer246.Stop()
                Timer247.Stop()
                Timer248.Stop()
                Timer249.Stop()
                Timer250.Stop()
                Timer251.Stop()
                Timer252.Stop()

                Timer261.Stop()
                Timer262.Stop()
                Timer263.Stop()
                Timer264.Stop()
                Timer265.Stop()
                Timer266.Stop()
                Timer267.Stop()
                Timer268.Stop()

                Timer277.Stop()
                Timer278.Stop()
                Timer279.Stop()
                Timer280.Stop()
                Timer281.Stop()
                Timer282.Stop()
                Timer283.Stop()
                Timer284.Stop()

                ' The scrolling and sizing options are cleared after their timers, so they are all
                ' unchecked when the group is turned back on.
                FotoScrollingChk2.CheckState = CheckState.Unchecked

                PictureGroSizingChk2.CheckState = CheckState.Unchecked
                PicShrinkSizeChk2.CheckState = CheckState.Unchecked
                PicShrGroSizeMixChk2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears all 56 settings from djpic9 to djpic64, then writes them to the user's settings store
    ''' with Save. The range includes djpic17, which TextSaveBox1_Click uses for the saved text, so
    ''' a reset also drops that entry. Nothing shown on the form is cleared here; only the stored
    ''' values change. If any step throws, the empty Catch hides it and no message appears.
    ''' </summary>
    Public Sub ResetPicCol2_Click(sender As Object, e As EventArgs) Handles ResetPicCol2.Click
        Try
            My.Settings.djpic9 = Nothing
            My.Settings.djpic10 = Nothing
            My.Settings.djpic11 = Nothing
            My.Settings.djpic12 = Nothing
            My.Settings.djpic13 = Nothing
            My.Settings.djpic14 = Nothing
            My.Settings.djpic15 = Nothing
            My.Settings.djpic16 = Nothing

            My.Settings.djpic17 = Nothing
            My.Settings.djpic18 = Nothing
            My.Settings.djpic19 = Nothing
            My.Settings.djpic20 = Nothing
            My.Settings.djpic21 = Nothing
            My.Settings.djpic22 = Nothing
            My.Settings.djpic23 = Nothing
            My.Settings.djpic24 = Nothing

            My.Settings.djpic25 = Nothing
            My.Settings.djpic26 = Nothing
            My.Settings.djpic27 = Nothing
            My.Settings.djpic28 = Nothing
            My.Settings.djpic29 = Nothing
            My.Settings.djpic30 = Nothing
            My.Settings.djpic31 = Nothing
            My.Settings.djpic32 = Nothing

            My.Settings.djpic33 = Nothing
            My.Settings.djpic34 = Nothing
            My.Settings.djpic35 = Nothing
            My.Settings.djpic36 = Nothing
            My.Settings.djpic37 = Nothing
            My.Settings.djpic38 = Nothing
            My.Settings.djpic39 = Nothing
            My.Settings.djpic40 = Nothing

            My.Settings.djpic41 = Nothing
            My.Settings.djpic42 = Nothing
            My.Settings.djpic43 = Nothing
            My.Settings.djpic44 = Nothing
            My.Settings.djpic45 = Nothing
            My.Settings.djpic46 = Nothing
            My.Settings.djpic47 = Nothing
            My.Settings.djpic48 = Nothing

            My.Settings.djpic49 = Nothing
            My.Settings.djpic50 = Nothing
            My.Settings.djpic51 = Nothing
            My.Settings.djpic52 = Nothing
            My.Settings.djpic53 = Nothing
            My.Settings.djpic54 = Nothing
            My.Settings.djpic55 = Nothing
            My.Settings.djpic56 = Nothing

            My.Settings.djpic57 = Nothing
            My.Settings.djpic58 = Nothing
            My.Settings.djpic59 = Nothing
            My.Settings.djpic60 = Nothing
            My.Settings.djpic61 = Nothing
            My.Settings.djpic62 = Nothing
            My.Settings.djpic63 = Nothing
            My.Settings.djpic64 = Nothing
            My.Settings.Save()
            MsgBox("Reseted" & Chr(13) & "Reseteado", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only hides the panel. Its controls and their contents stay as they were and reappear when it
    ''' is shown again.
    ''' </summary>
    Public Sub CloseWebPageTextPnl2_Click(sender As Object, e As EventArgs) Handles CloseWebPageTextPnl2.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Appends whatever is in TextInputBox1 to the text list, even an empty string or a duplicate,
    ''' then empties the input for the next entry.
    ''' </summary>
    Public Sub TextAddBox1_Click(sender As Object, e As EventArgs) Handles TextAddBox1.Click
        Try
            TextSelectBox1.CheckState = CheckState.Unchecked
            TextListBox1.Items.Add(TextInputBox1.Text)
            TextInputBox1.Text = ""
            ' The count label is refreshed after each change, with Count turned into text by
            ' implicit conversion; three items show as 3.
            TextQtyBox1.Text = TextListBox1.Items.Count
            ' SelectedIndex is compared with the string -1 through numeric conversion. When
            ' nothing is selected, as after the first add into an empty list, the first item is
            ' selected, which raises the list's SelectedIndexChanged. An existing selection is
            ' left alone.
            If TextListBox1.SelectedIndex = "-1" Then TextListBox1.SelectedIndex = "0"
        Catch
        End Try
    End Sub

    Public Sub TextSubtrBox1_Click(sender As Object, e As EventArgs) Handles TextSubtrBox1.Click
        Try
            ' With nothing selected, SelectedIndex is -1 and RemoveAt throws. The Catch then
            ' leaves both the list and the count unchanged.
            TextListBox1.Items.RemoveAt(TextListBox1.SelectedIndex)
            TextQtyBox1.Text = TextListBox1.Items.Count
            ' If the removal leaves nothing selected, the first remaining entry is selected. When
            ' the list is now empty, selecting index 0 throws and is swallowed, but the count has
            ' already been set to 0.
            If TextListBox1.SelectedIndex = "-1" Then TextListBox1.SelectedIndex = "0"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles TextSizeBox1 despite its name; a picked font always goes to the moving text.
    ''' </summary>
    Public Sub Button73_Click(sender As Object, e As EventArgs) Handles TextSizeBox1.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ' After Cancel, Reset restores the dialog's default settings, so its next opening
                ' does not start from the last font picked.
                FontDialog1.Reset()
            Else
                MovingText1.Font = FontDialog1.Font
                ' The pop-out text takes only a picked font; Cancel leaves it as it is.
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText1.Text1.Font = FontDialog1.Font
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles TextColorBox1 despite its name. It follows the font handler's flow, with the colour.
    ''' </summary>
    Public Sub Button21_Click(sender As Object, e As EventArgs) Handles TextColorBox1.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ' Reset after Cancel returns the dialog to its default colour for the next
                ' opening.
                ColorDialog1.Reset()
            Else
                MovingText1.ForeColor = ColorDialog1.Color
                ' The pop-out text takes only a picked colour; Cancel leaves it as it is.
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    CreateText1.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stores the selected text entry in the djpic17 setting and saves it. The box is then filled
    ''' from the setting, so it shows what was actually stored. With nothing selected, SelectedItem
    ''' is Nothing, the setting is cleared, the box goes empty and Saved is still reported.
    ''' </summary>
    Public Sub TextSaveBox1_Click(sender As Object, e As EventArgs) Handles TextSaveBox1.Click
        Try
            My.Settings.djpic17 = TextListBox1.SelectedItem
            My.Settings.Save()
            TextSavedBox1.Text = My.Settings.djpic17
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Writes TextListBox1 to the chosen file, one entry per line, the same way as the picture-list
    ''' saves above.
    ''' </summary>
    Public Sub SaveFileDialog28_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog28.FileOk
        Try
            Using textWriter As New System.IO.StreamWriter(SaveFileDialog28.FileName)
                Dim x As Integer
                For x = 0 To TextListBox1.Items.Count - 1
                    textWriter.WriteLine(TextListBox1.Items(x))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Appends every dropped path in the order given, with no check of file type or duplicates, so
    ''' dropping the same picture twice lists it twice.
    ''' </summary>
    Public Sub PictureListBox9_DragDrop(sender As Object, e As DragEventArgs) Handles PictureListBox9.DragDrop
        Try
            Dim _file As String()
            ' GetData with FileDrop yields an array of full paths. If the data carries no file
            ' list it yields Nothing, the loop throws and the Catch drops the whole operation.
            _file = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filename As String
            For Each filename In _file
                PictureListBox9.Items.Add(filename)
            Next
            ' The first entry is selected only when nothing is selected yet. So the first drop
            ' into an empty list shows its first picture through SelectedIndexChanged, while later
            ' drops leave the current picture in place.
            If PictureListBox9.SelectedIndex = "-1" Then PictureListBox9.SelectedIndex = "0"
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Accepts the drag only when it carries a list of files; this handler sets no effect for any
    ''' other data.
    ''' </summary>
    Public Sub PictureListBox9_DragOver(sender As Object, e As DragEventArgs) Handles PictureListBox9.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected path into the first pop-out picture and scales it to a fixed 320 by 240
    ''' pixels. Unlike the handlers for lists 10 to 12, it does not check ExtendPicsToPopOuts.
    ''' </summary>
    Public Sub PictureListBox9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PictureListBox9.SelectedIndexChanged
        Try
            Dim previousImage9 As System.Drawing.Image = CreatePic1.CreatePictureBox1.Image
            ' ImageLocation starts loading the file; the image read back on the next line is
            ' whatever the box holds at that moment.
            CreatePic1.CreatePictureBox1.ImageLocation = PictureListBox9.SelectedItem
            Dim sizeImage9 As New Size(320, 240)
            Dim sourceImage9 As System.Drawing.Image = CreatePic1.CreatePictureBox1.Image
            ' New Bitmap(image, size) redraws the picture at exactly 320 x 240 and ignores its
            ' proportions. A 1024 x 768 photo keeps its shape, since both sides scale by 0.3125,
            ' while an 800 x 800 one is squeezed to 0.4 across and 0.3 down.
            Dim pic9NewSize = New Bitmap(sourceImage9, sizeImage9)
            ' SetResolution changes only the stored DPI, 320 horizontal and 240 vertical; the
            ' pixel size stays 320 x 240.
            pic9NewSize.SetResolution(320, 240)
            CreatePic1.CreatePictureBox1.Image = pic9NewSize
            ' The source and the replaced picture are released, unless one is the box's own
            ' loading or error picture (the source is the loading picture while ImageLocation
            ' still loads), which the box shows again on its next ImageLocation.
            If sourceImage9 IsNot Nothing AndAlso sourceImage9 IsNot CreatePic1.CreatePictureBox1.InitialImage AndAlso sourceImage9 IsNot CreatePic1.CreatePictureBox1.ErrorImage Then sourceImage9.Dispose()
            If previousImage9 IsNot Nothing AndAlso previousImage9 IsNot CreatePic1.CreatePictureBox1.InitialImage AndAlso previousImage9 IsNot CreatePic1.CreatePictureBox1.ErrorImage Then previousImage9.Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drop handling as list 9, for list 10 and its count label.
    ''' </summary>
    Public Sub PictureListBox10_DragDrop(sender As Object, e As DragEventArgs) Handles PictureListBox10.DragDrop
        Try
            Dim _file As String()
            _file = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filename As String
            For Each filename In _file
                PictureListBox10.Items.Add(filename)
            Next
            If PictureListBox10.SelectedIndex = "-1" Then PictureListBox10.SelectedIndex = "0"
            PiclistboxLbQty10.Text = PictureListBox10.Items.Count
        Catch
        End Try
    End Sub

    Public Sub PictureListBox10_DragOver(sender As Object, e As DragEventArgs) Handles PictureListBox10.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the selected path in the second pop-out picture at the file's own size, without the
    ''' 320 x 240 scaling of list 9. It acts only while ExtendPicsToPopOuts is checked; otherwise a
    ''' new selection leaves the pop-out as it was.
    ''' </summary>
    Public Sub PictureListBox10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PictureListBox10.SelectedIndexChanged
        Try
            If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                Dim previousImage10 As System.Drawing.Image = CreatePic2.CreatePictureBox1.Image
                CreatePic2.CreatePictureBox1.ImageLocation = PictureListBox10.SelectedItem
                ' Image.FromFile reads the file at once, and the assigned Image is what the box
                ' shows. GDI+ keeps the file open until that image is disposed, which the Dispose
                ' below does for the previous picture on the next successful selection. With no
                ' selected item FromFile throws, the Catch swallows it and the previous image is
                ' not disposed.
                CreatePic2.CreatePictureBox1.Image = System.Drawing.Image.FromFile(PictureListBox10.SelectedItem)
                ' The old image is released only after the new one is in place, so the box never
                ' shows a released image. The box's loading and error pictures are kept because it
                ' reuses them.
                If previousImage10 IsNot Nothing AndAlso previousImage10 IsNot CreatePic2.CreatePictureBox1.InitialImage AndAlso previousImage10 IsNot CreatePic2.CreatePictureBox1.ErrorImage Then previousImage10.Dispose()
            End If
        Catch
        End Try
    End Sub

    Public Sub PictureListBox11_DragDrop(sender As Object, e As DragEventArgs) Handles PictureListBox11.DragDrop
        Try
            Dim _file As String()
            _file = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filename As String
            For Each filename In _file
                PictureListBox11.Items.Add(filename)
            Next
            If PictureListBox11.SelectedIndex = "-1" Then PictureListBox11.SelectedIndex = "0"
            PiclistboxLbQty11.Text = PictureListBox11.Items.Count
        Catch
        End Try
    End Sub

    Public Sub PictureListBox11_DragOver(sender As Object, e As DragEventArgs) Handles PictureListBox11.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as the handler for list 10, feeding the third pop-out picture.
    ''' </summary>
    Public Sub PictureListBox11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PictureListBox11.SelectedIndexChanged
        Try
            If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                Dim previousImage11 As System.Drawing.Image = CreatePic3.CreatePictureBox1.Image
                CreatePic3.CreatePictureBox1.ImageLocation = PictureListBox11.SelectedItem
                CreatePic3.CreatePictureBox1.Image = System.Drawing.Image.FromFile(PictureListBox11.SelectedItem)
                If previousImage11 IsNot Nothing AndAlso previousImage11 IsNot CreatePic3.CreatePictureBox1.InitialImage AndAlso previousImage11 IsNot CreatePic3.CreatePictureBox1.ErrorImage Then previousImage11.Dispose()
            End If
        Catch
        End Try
    End Sub

    Public Sub PictureListBox12_DragDrop(sender As Object, e As DragEventArgs) Handles PictureListBox12.DragDrop
        Try
            Dim _file As String()
            _file = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filename As String
            For Each filename In _file
                PictureListBox12.Items.Add(filename)
            Next
            If PictureListBox12.SelectedIndex = "-1" Then PictureListBox12.SelectedIndex = "0"
            PiclistboxLbQty12.Text = PictureListBox12.Items.Count
        Catch
        End Try
    End Sub

    Public Sub PictureListBox12_DragOver(sender As Object, e As DragEventArgs) Handles PictureListBox12.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same again, for the fourth pop-out picture.
    ''' </summary>
    Public Sub PictureListBox12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PictureListBox12.SelectedIndexChanged
        Try
            If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                Dim previousImage12 As System.Drawing.Image = CreatePic4.CreatePictureBox1.Image
                CreatePic4.CreatePictureBox1.ImageLocation = PictureListBox12.SelectedItem
                CreatePic4.CreatePictureBox1.Image = System.Drawing.Image.FromFile(PictureListBox12.SelectedItem)
                If previousImage12 IsNot Nothing AndAlso previousImage12 IsNot CreatePic4.CreatePictureBox1.InitialImage AndAlso previousImage12 IsNot CreatePic4.CreatePictureBox1.ErrorImage Then previousImage12.Dispose()
            End If
        Catch
        End Try
    End Sub

    Public Sub PictureListBox13_DragDrop(sender As Object, e As DragEventArgs) Handles PictureListBox13.DragDrop
        Try
            Dim _file As String()
            _file = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filename As String
            For Each filename In _file
                PictureListBox13.Items.Add(filename)
            Next
            If PictureListBox13.SelectedIndex = "-1" Then PictureListBox13.SelectedIndex = "0"
            PiclistboxLbQty13.Text = PictureListBox13.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Accepts file drags for list 13 in the same way as the lists above.
    ''' </summary>
    Public Sub PictureListBox13_DragOver(sender As Object, e As DragEventArgs) Handles PictureListBox13.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

End Class

' Eight FileOk handlers each load a user-chosen text file into one of eight list boxes and report
' the resulting item count in a matching quantity box. OpenFileDialog46 through 53 are paired with
' TextListBox1 through 8 and TextQtyBox1 through 8. Each handler reads the whole file, splits it
' on carriage returns, appends the pieces to its list, then walks the list backward to drop blank
' entries. Items already in the list are not cleared, so repeated loads accumulate and the count
' covers all of them. Any exception is shown in an English and Spanish message box instead of
' propagating, and the dialog's cancel flag is never set, so the dialog closes either way.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the user confirms a file in OpenFileDialog46, and fills TextListBox1 and
    ''' TextQtyBox1.
    ''' </summary>
    Private Sub OpenFileDialog46_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog46.FileOk
        Try
            ' The reader is opened inside the outer Try, so a missing or locked file goes to the
            ' Catch below with nothing added to the list.
            Dim file101 As New System.IO.StreamReader(OpenFileDialog46.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            ' This inner Try/Finally closes the reader even when ReadToEnd throws, so the file
            ' handle is released before the outer Catch shows its message.
            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            ' Splitting only on CR leaves the LF of a CRLF pair at the start of the next piece.
            ' For example, "a\r\nb\r\n" gives "a", "\nb" and "\n". The last piece becomes blank
            ' under Trim and is removed below, while "\nb" keeps its leading line feed.
            strLines = strRead.Split(Chr(13))
            ' AddRange appends after any items already in the list.
            TextListBox1.Items.AddRange(strLines)
            strLine = ""
            ' The loop runs from the last index down to 0, so each RemoveAt only shifts items that
            ' were already visited and no index is skipped.
            For strl = TextListBox1.Items.Count - 1 To 0 Step -1
                ' Trim drops spaces, tabs, CR and LF, so whitespace-only pieces count as blank.
                If TextListBox1.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox1.Items.RemoveAt(strl)
                Else
                    ' Because strLine is the empty string, IndexOf returns 0 for every item. This
                    ' test therefore keeps each non-blank item, and the removal branch below is
                    ' not reached.
                    If TextListBox1.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox1.Items.RemoveAt(strl)
                    End If
                End If
            Next
            ' The Integer count is converted implicitly to text. It includes items from earlier
            ' loads as well as this file.
            TextQtyBox1.Text = TextListBox1.Items.Count
        Catch ex As System.Exception
            ' ex.Message is added after the bilingual prompt so the specific cause stays visible.
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same load, split and filter steps as the OpenFileDialog46 handler, but targets
    ''' TextListBox2 and TextQtyBox2. A change to the parsing rules has to be repeated in all eight
    ''' handlers to keep the lists consistent.
    ''' </summary>
    Private Sub OpenFileDialog47_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog47.FileOk
        Try
            Dim file101 As New System.IO.StreamReader(OpenFileDialog47.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            ' A file that uses only LF line endings contains no CR, so Split returns the whole
            ' text as a single item.
            strLines = strRead.Split(Chr(13))
            TextListBox2.Items.AddRange(strLines)
            strLine = ""
            For strl = TextListBox2.Items.Count - 1 To 0 Step -1
                If TextListBox2.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox2.Items.RemoveAt(strl)
                Else
                    If TextListBox2.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox2.Items.RemoveAt(strl)
                    End If
                End If
            Next
            TextQtyBox2.Text = TextListBox2.Items.Count
        Catch ex As System.Exception
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the other handlers, but targets TextListBox3 and TextQtyBox3.
    ''' </summary>
    Private Sub OpenFileDialog48_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog48.FileOk
        Try
            Dim file101 As New System.IO.StreamReader(OpenFileDialog48.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            ' If the text ends with a CR, Split produces an empty last piece that the loop
            ' removes. For example, "a\rb\r" gives "a", "b" and "", leaving two items.
            strLines = strRead.Split(Chr(13))
            TextListBox3.Items.AddRange(strLines)
            strLine = ""
            For strl = TextListBox3.Items.Count - 1 To 0 Step -1
                If TextListBox3.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox3.Items.RemoveAt(strl)
                Else
                    If TextListBox3.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox3.Items.RemoveAt(strl)
                    End If
                End If
            Next
            TextQtyBox3.Text = TextListBox3.Items.Count
        Catch ex As System.Exception
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the other handlers, but targets TextListBox4 and TextQtyBox4.
    ''' </summary>
    Private Sub OpenFileDialog49_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog49.FileOk
        Try
            Dim file101 As New System.IO.StreamReader(OpenFileDialog49.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            strLines = strRead.Split(Chr(13))
            TextListBox4.Items.AddRange(strLines)
            strLine = ""
            ' For an empty file, ReadToEnd returns an empty string and Split yields one empty
            ' item. The loop removes it, so only earlier items remain in the count.
            For strl = TextListBox4.Items.Count - 1 To 0 Step -1
                If TextListBox4.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox4.Items.RemoveAt(strl)
                Else
                    If TextListBox4.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox4.Items.RemoveAt(strl)
                    End If
                End If
            Next
            TextQtyBox4.Text = TextListBox4.Items.Count
        Catch ex As System.Exception
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the other handlers, but targets TextListBox5 and TextQtyBox5.
    ''' </summary>
    Private Sub OpenFileDialog50_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog50.FileOk
        Try
            Dim file101 As New System.IO.StreamReader(OpenFileDialog50.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            strLines = strRead.Split(Chr(13))
            TextListBox5.Items.AddRange(strLines)
            strLine = ""
            For strl = TextListBox5.Items.Count - 1 To 0 Step -1
                If TextListBox5.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox5.Items.RemoveAt(strl)
                Else
                    If TextListBox5.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox5.Items.RemoveAt(strl)
                    End If
                End If
            Next
            TextQtyBox5.Text = TextListBox5.Items.Count
        Catch ex As System.Exception
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the other handlers, but targets TextListBox6 and TextQtyBox6.
    ''' </summary>
    Private Sub OpenFileDialog51_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog51.FileOk
        Try
            Dim file101 As New System.IO.StreamReader(OpenFileDialog51.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            strLines = strRead.Split(Chr(13))
            TextListBox6.Items.AddRange(strLines)
            strLine = ""
            For strl = TextListBox6.Items.Count - 1 To 0 Step -1
                If TextListBox6.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox6.Items.RemoveAt(strl)
                Else
                    If TextListBox6.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox6.Items.RemoveAt(strl)
                    End If
                End If
            Next
            TextQtyBox6.Text = TextListBox6.Items.Count
        Catch ex As System.Exception
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the other handlers, but targets TextListBox7 and TextQtyBox7.
    ''' </summary>
    Private Sub OpenFileDialog52_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog52.FileOk
        Try
            Dim file101 As New System.IO.StreamReader(OpenFileDialog52.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            strLines = strRead.Split(Chr(13))
            TextListBox7.Items.AddRange(strLines)
            strLine = ""
            For strl = TextListBox7.Items.Count - 1 To 0 Step -1
                If TextListBox7.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox7.Items.RemoveAt(strl)
                Else
                    If TextListBox7.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox7.Items.RemoveAt(strl)
                    End If
                End If
            Next
            TextQtyBox7.Text = TextListBox7.Items.Count
        Catch ex As System.Exception
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the other handlers, but targets TextListBox8 and TextQtyBox8.
    ''' </summary>
    Private Sub OpenFileDialog53_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog53.FileOk
        Try
            Dim file101 As New System.IO.StreamReader(OpenFileDialog53.FileName)
            Dim strRead As String
            Dim strLines() As String
            Dim strLine As String
            Dim strl As Integer

            Try
                strRead = file101.ReadToEnd()
            Finally
                file101.Close()
            End Try
            strLines = strRead.Split(Chr(13))
            TextListBox8.Items.AddRange(strLines)
            strLine = ""
            For strl = TextListBox8.Items.Count - 1 To 0 Step -1
                If TextListBox8.Items.Item(strl).ToString.Trim.Length = 0 Then
                    TextListBox8.Items.RemoveAt(strl)
                Else
                    If TextListBox8.Items.Item(strl).ToString.IndexOf(strLine) > -1 Then
                        'nothing
                    Else
                        TextListBox8.Items.RemoveAt(strl)
                    End If
                End If
            Next
            ' The loop also walks items from earlier loads, so blank entries already in
            ' TextListBox8 are removed before this count is taken.
            TextQtyBox8.Text = TextListBox8.Items.Count
        Catch ex As System.Exception
            MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo." & vbCr & vbCr & ex.Message, vbExclamation, "Pelnelia")
        End Try
    End Sub

End Class

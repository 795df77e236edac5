Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    'start search the text file
    Public Sub ReturnTextFromURLCatB24(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Fills SenderListBox and the nineteen SenderGroupBox lists from twenty text files, one
        ' Try block per file, then writes each list's entry count into its label. The blocks are
        ' independent: a failure in one block affects only its own list, and the next file is
        ' still requested. Nothing here clears a list first, so entries go after whatever the list
        ' already holds, and calling this twice shows every line twice with a doubled count.
        Try
            ' Each block builds its own request with a fixed address. This first file, with no
            ' letter after CATB24, is the only one that fills SenderListBox.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24LINKS.txt")
            ' GetResponse throws a WebException on a failed connection, a timeout or an HTTP error
            ' status such as 404, and the Catch then adds the placeholder. GetResponse blocks
            ' until it gets an answer, so the twenty fetches run one after another and this method
            ' returns only when the last one has finished or failed. Ending the Using frees the
            ' connection. The .NET Framework allows two open connections per host by default, so
            ' responses left open would stall the third request to the same host.
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' With no encoding given, StreamReader reads UTF-8 unless the file starts with
                    ' a byte-order mark for another Unicode encoding. Text saved in any other
                    ' encoding shows its non-ASCII characters wrongly.
                    Using reader As New System.IO.StreamReader(stream)
                        ' EndOfStream is True once no characters remain, which ends the loop. An
                        ' empty file adds nothing and no placeholder either, so its list keeps its
                        ' earlier entries and count, 0 on a fresh list.
                        While Not reader.EndOfStream
                            ' Trim removes leading and trailing whitespace before the blank test.
                            ' A line of only spaces or tabs therefore counts as blank and is
                            ' skipped when skipBlankLines is True, and kept lines are stored
                            ' without their outer spaces. For example, a file of 10 lines with 2
                            ' blank ones adds 10 entries with skipBlankLines False and 8 with
                            ' True.
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    ' Lines are added in file order with no duplicate check, so a
                                    ' link listed twice appears twice and is counted twice. Using
                                    ' My.Forms.PlayerControl creates that form's default instance
                                    ' if none exists yet, so the lists fill even before the window
                                    ' is shown. A PlayerControl made with New is a separate
                                    ' instance and is not touched here.
                                    My.Forms.PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This runs for any exception in the block, including one part-way through reading.
            ' Lines already added stay, and the placeholder goes after them. A file that can't be
            ' fetched at all leaves exactly one entry, so its label reads 1.
            My.Forms.PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try

        ' From here on, each file's letter runs one ahead of the list it fills: CATB24b fills
        ' SenderGroupBoxA, CATB24c fills SenderGroupBoxb, and so on up to CATB24t and
        ' SenderGroupBoxs. Keep that pairing when adding or moving a block, and keep the
        ' placeholder in each Catch aimed at the same list as its Try.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24bLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try

        ' CATB24c fills SenderGroupBoxb, so the list letter is one behind the file letter.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24cLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24dLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24eLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try

        Try
            ' Some list names use capitals (A, E, F, G, H) and the rest small letters. Visual
            ' Basic ignores case in identifiers, so either spelling reaches the same control.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24fLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24gLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24hLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try

        ' CATB24i fills SenderGroupBoxH, the last list named with a capital letter.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24iLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try

        ' CATB24j fills SenderGroupBoxi. The small-letter list names run from here to the end.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24jLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try

        ' CATB24k fills SenderGroupBoxj.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24kLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24lLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24mLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24nLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try

        ' CATB24o fills SenderGroupBoxn.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24oLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24pLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24qLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24rLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try

        ' CATB24s fills SenderGroupBoxr.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24sLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try

        ' This is the last of the twenty files. CATB24t fills SenderGroupBoxs, the last list
        ' counted below.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/CATEGORIES/CATB24/CATB24tLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            ' choose to skip blank lines
                            If skipBlankLines = True Then
                                ' skip any blank lines
                                If Not line = "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else
                                ' add any lines read including the blanks
                                My.Forms.PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try

        'end of readout

        'This sets the playlist count to the correct qty of Links
        'The QTY labels here must match in the QTY Label in the panel

        My.Forms.Scan.TransferPiclistboxLbQty.Text = My.Forms.Scan.TransferGroupBox.Items.Count
        ' The counts are read only after all twenty blocks have run, so each label shows the final
        ' size of its list, placeholder included. Items.Count is an Integer that Visual Basic
        ' converts to text on assignment, so 12 entries show as "12". Each label's letter matches
        ' the list it counts, not the file letter.
        My.Forms.PlayerControl.PiclistboxLbQty1.Text = My.Forms.PlayerControl.SenderListBox.Items.Count 'counts the records in the text file list on the listbox
        ' PiclistboxLbQtyA counts SenderGroupBoxA, which was filled from CATB24b.
        My.Forms.PlayerControl.PiclistboxLbQtyA.Text = My.Forms.PlayerControl.SenderGroupBoxA.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyb.Text = My.Forms.PlayerControl.SenderGroupBoxb.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyc.Text = My.Forms.PlayerControl.SenderGroupBoxc.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyd.Text = My.Forms.PlayerControl.SenderGroupBoxd.Items.Count 'counts the records in the text file list on the listbox
        ' PiclistboxLbQtye is written in small letters but counts SenderGroupBoxE. Case does not
        ' matter in these names.
        My.Forms.PlayerControl.PiclistboxLbQtye.Text = My.Forms.PlayerControl.SenderGroupBoxE.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyf.Text = My.Forms.PlayerControl.SenderGroupBoxF.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyg.Text = My.Forms.PlayerControl.SenderGroupBoxG.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyh.Text = My.Forms.PlayerControl.SenderGroupBoxH.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyi.Text = My.Forms.PlayerControl.SenderGroupBoxi.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyj.Text = My.Forms.PlayerControl.SenderGroupBoxj.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyk.Text = My.Forms.PlayerControl.SenderGroupBoxk.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyl.Text = My.Forms.PlayerControl.SenderGroupBoxl.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtym.Text = My.Forms.PlayerControl.SenderGroupBoxm.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyn.Text = My.Forms.PlayerControl.SenderGroupBoxn.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyo.Text = My.Forms.PlayerControl.SenderGroupBoxo.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyp.Text = My.Forms.PlayerControl.SenderGroupBoxp.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyq.Text = My.Forms.PlayerControl.SenderGroupBoxq.Items.Count 'counts the records in the text file list on the listbox
        My.Forms.PlayerControl.PiclistboxLbQtyr.Text = My.Forms.PlayerControl.SenderGroupBoxr.Items.Count 'counts the records in the text file list on the listbox
        ' The last label counts SenderGroupBoxs, filled from CATB24t. A new list needs a matching
        ' line here, or its label keeps its old text.
        My.Forms.PlayerControl.PiclistboxLbQtys.Text = My.Forms.PlayerControl.SenderGroupBoxs.Items.Count 'counts the records in the text file list on the listbox

    End Sub

End Class

' Downloads twenty plain-text link lists from fixed addresses under one category folder, appends
' each line to a matching list control on PlayerControl, then writes each list's item count into
' its quantity label. The single method runs twenty copies of one fetch, read and add block in
' sequence. Each copy has its own Try, so a failure on one list only adds one default entry to
' that list and the remaining blocks still run. The base file feeds SenderListBox, and the
' lettered files b through t feed SenderGroupBoxA through SenderGroupBoxs, one letter behind.
' Option Compare Text makes the string comparisons in this file case-insensitive.
Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the twenty PlayerControl lists by appending to whatever each already holds, so nothing
    ''' is cleared first. When skipBlankLines is True, lines that are empty after trimming are
    ''' dropped. When it is False, they are kept as empty items. The quantity labels are refreshed
    ''' only once, after the last download, so they show the final totals rather than intermediate
    ''' ones.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB9(url As String, Optional skipBlankLines As Boolean = False)

        ' Each list gets its own Try block so that an error while fetching one file stops only
        ' that file's loop. Execution then continues with the next block instead of abandoning the
        ' remaining nineteen lists.
        Try
            ' The address is fixed in the code, and the base file CATB9LINKS.txt is the only one
            ' that feeds SenderListBox. Every later block follows the same pattern, with a letter
            ' added before LINKS.
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9LINKS.txt")
            ' GetResponse returns a WebResponse that is implicitly converted to HttpWebResponse
            ' here. For an HTTP error status such as 404, or a name or connection failure,
            ' GetResponse throws a WebException. That exception lands in this block's Catch and
            ' produces the fallback entry.
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    ' The nested Using blocks dispose the reader, then the stream, then the
                    ' response, in that order. This happens even when an exception leaves the loop
                    ' part way through, so the connection is released before the next block opens
                    ' its own.
                    Using reader As New IO.StreamReader(stream)
                        ' EndOfStream is True once the stream is exhausted. An empty file therefore
                        ' adds nothing, and since no exception occurs it gets no default link
                        ' either. That list keeps its previous contents and count.
                        While Not reader.EndOfStream
                            ' Trim removes leading and trailing whitespace, including a stray
                            ' carriage return. For example, a line read as "  news.example  " is
                            ' stored as "news.example". A line of only spaces becomes the empty
                            ' string, which the blank-line filter below then catches.
                            Dim S As String = reader.ReadLine.Trim
                            ' Example: a file with the three lines "a.example", a blank line and
                            ' "b.example" adds 2 items when skipBlankLines is True. It adds 3
                            ' items, one of them empty, when it is False, and the quantity label
                            ' counts that empty item too.
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderListBox.Items.Add(S)
                            Else
                                PlayerControl.SenderListBox.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The default entry is appended, never substituted. If a read fails after some lines
            ' were already added, the list ends with those lines followed by "startpage.example".
            ' On a total failure it holds only that one entry plus any earlier contents.
            PlayerControl.SenderListBox.Items.Add("startpage.example")
        End Try

        ' The file letters run one ahead of the box letters. CATB9bLINKS.txt fills
        ' SenderGroupBoxA, and this offset holds for every block down to file t filling
        ' SenderGroupBoxs.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9bLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxA.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' As with the first list, this fallback touches only SenderGroupBoxA. The other lists'
            ' blocks are unaffected by whatever went wrong here.
            PlayerControl.SenderGroupBoxA.Items.Add("startpage.example")
        End Try

        ' GetResponse is synchronous, so the blocks run one after another. A slow or timed-out
        ' server on any file delays every block after it and delays the label refresh at the end
        ' of the method.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9cLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxb.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9dLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxc.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("startpage.example")
        End Try

        ' File e feeds SenderGroupBoxd, whose count is later shown in PiclistboxLbQtyd. The label
        ' letter follows the box, not the file.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9eLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxd.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("startpage.example")
        End Try

        ' Because Items.Add only appends, calling the method twice with an unchanged four-line
        ' file leaves eight items in SenderGroupBoxE. The label then reports 8.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9fLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxE.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9gLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxF.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9hLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxG.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("startpage.example")
        End Try

        ' File i feeds SenderGroupBoxH, keeping the same one-letter offset between file names and
        ' box names.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9iLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxH.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9jLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxi.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9kLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxj.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9lLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxk.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("startpage.example")
        End Try

        ' File m feeds SenderGroupBoxl. With skipBlankLines False, a trailing blank line in that
        ' file shows up as one extra empty item in this list.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9mLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxl.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9nLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxm.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9oLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxn.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9pLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxo.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9qLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxp.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("startpage.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9rLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxq.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("startpage.example")
        End Try

        ' File s feeds SenderGroupBoxr, the second-to-last lettered list filled by this method.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9sLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxr.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("startpage.example")
        End Try

        ' The final block, where file t feeds SenderGroupBoxs. It is the nineteenth lettered box
        ' and the twentieth list overall.
        Try
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://downloads.example/browse/CATEGORIES/CATB9/CATB9tLINKS.txt")
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim S As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If S <> "" Then PlayerControl.SenderGroupBoxs.Items.Add(S)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(S)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This is the last fallback. After it, control always reaches the label updates below,
            ' whether every download succeeded or every one failed.
            PlayerControl.SenderGroupBoxs.Items.Add("startpage.example")
        End Try

        ' This label reports the count of Scan.TransferGroupBox, which no block in this method
        ' fills. It reflects whatever that box held before the call. The Integer count is
        ' implicitly converted to text, so a count of 12 is shown as "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts include fallback entries and, when blanks are kept, empty items. A list whose
        ' download failed on a first call therefore reads 1 rather than 0.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye shows the count of SenderGroupBoxE, which was filled from file f by the
        ' block above.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' The last label. Since none of the lists is cleared, every count here is a running total
        ' across all calls to this method, not the size of the latest downloaded file.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

' Loads twenty lists on PlayerControl from twenty downloaded text files, then writes each list's
' item count into a matching label. One method runs the same download-and-append block once per
' target, in a fixed order. Each block has its own Try, so a failed download does not stop the
' blocks after it; its Catch adds a single fallback entry to that list instead. Items are only
' ever appended, so repeated calls pile up entries. The count labels are written last, so they
' include what every block added. Option Compare Text makes string comparisons in this file ignore
' case.
Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads each list file in turn, appends its lines to one PlayerControl list, then
    ''' refreshes the count labels. Every request is synchronous and the blocks run one after
    ''' another, so the caller waits until all twenty downloads have finished or failed.
    ''' skipBlankLines defaults to False, and then every line, even an empty one, becomes an item.
    ''' No list is cleared first, so calling this twice leaves each list holding both loads,
    ''' including fallback entries from both runs.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL6(url As String, Optional skipBlankLines As Boolean = False)
        ' First block: the main file feeds SenderListBox. The other blocks follow the same shape
        ' and differ only in the source file, the target control and the fallback text.
        Try
            ' WebRequest.Create picks the request class from the address scheme. For an https
            ' address it gives an HTTP request, so the response below can be held as
            ' HttpWebResponse.
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATLINKS6.txt")
            ' GetResponse waits for the server. It throws on a network failure or on an error
            ' status such as 404, which sends control to the Catch. The result is narrowed to
            ' HttpWebResponse, and a response of another type would fail that conversion and also
            ' land in the Catch. The nested Using blocks dispose the reader, stream and response
            ' in reverse order, even when an exception escapes.
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' StreamReader with no encoding argument decodes as UTF-8 unless a byte order
                    ' mark at the start says otherwise.
                    Using reader As New System.IO.StreamReader(stream)
                        ' EndOfStream is True once the stream is exhausted, so the loop reads to
                        ' the end of the file. An empty file adds nothing and does not reach the
                        ' Catch, so the list gets no fallback entry.
                        While Not reader.EndOfStream
                            ' ReadLine drops the line terminator and Trim removes surrounding
                            ' whitespace. A line of two spaces, the word item and two spaces is
                            ' stored as item, and a line of only spaces or tabs becomes empty.
                            Dim thisLine As String = reader.ReadLine.Trim
                            ' Take a file whose lines are a, a blank line and b. With
                            ' skipBlankLines True it gives two items; with it False it gives
                            ' three, the middle one an empty string that still counts toward the
                            ' label total.
                            If skipBlankLines Then
                                ' Only a line that trimmed to nothing fails this test, so
                                ' whitespace-only lines are skipped along with truly empty ones.
                                If Not thisLine = "" Then
                                    PlayerControl.SenderListBox.Items.Add(thisLine)
                                End If
                            Else
                                ' Blank lines are kept on this path, so the list can show empty
                                ' rows between entries.
                                PlayerControl.SenderListBox.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Reached when creating the request, getting the response or any read throws. Lines
            ' added before the failure stay in the list. A connection dropped after five lines
            ' leaves those five items plus this fallback; a failure before reading leaves only the
            ' fallback. The exception is otherwise discarded and the next block still runs.
            Dim thisLine As String = "hollywoodlife.com"
            PlayerControl.SenderListBox.Items.Add(thisLine)
        End Try
        ' Second block: the file with suffix b feeds SenderGroupBoxA. From here on each file
        ' letter feeds the box named one letter earlier, so file c goes to box b and file t goes
        ' to box s. Keep that pairing in mind when adding or reordering files.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6bLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Fallback for the A box. Every group box block below uses this same fallback text,
            ' which differs from the one given to SenderListBox in the first block.
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxA.Items.Add(thisLine)
        End Try
        ' Third block: file c into SenderGroupBoxb. The blocks run strictly in sequence, so a slow
        ' or unreachable server here delays every list filled after it.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6cLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxb.Items.Add(thisLine)
        End Try
        ' Fourth block: file d into SenderGroupBoxc. If this download fails and the box held
        ' nothing before, its count label ends up reading 1, from the fallback entry alone.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6dLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxc.Items.Add(thisLine)
        End Try
        ' Fifth block: file e into SenderGroupBoxd. Retargeting a file means editing only the
        ' control name in one block; the label update at the end needs no change for that, because
        ' it reads each box's own count.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6eLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxd.Items.Add(thisLine)
        End Try
        ' Sixth block: file f into SenderGroupBoxE. Visual Basic identifiers ignore case, so the
        ' mix of capital and lower-case box letters refers to the same controls either way.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6fLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxE.Items.Add(thisLine)
        End Try
        ' Seventh block: file g into SenderGroupBoxF. A server that answers with a success status
        ' but sends an error page has each line of that page appended here as if it were an entry,
        ' because only thrown exceptions trigger the fallback.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6gLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxF.Items.Add(thisLine)
        End Try
        ' Eighth block: file h into SenderGroupBoxG.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6hLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxG.Items.Add(thisLine)
        End Try
        ' Ninth block: file i into SenderGroupBoxH. Nothing checks for existing items, so
        ' duplicate lines within a file, or across repeated calls, are all kept.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6iLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxH.Items.Add(thisLine)
        End Try
        ' Tenth block: file j into SenderGroupBoxi.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6jLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxi.Items.Add(thisLine)
        End Try
        ' Eleventh block: file k into SenderGroupBoxj.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6kLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxj.Items.Add(thisLine)
        End Try
        ' Twelfth block: file l into SenderGroupBoxk.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6lLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxk.Items.Add(thisLine)
        End Try
        ' Thirteenth block: file m into SenderGroupBoxl.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6mLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxl.Items.Add(thisLine)
        End Try
        ' Fourteenth block: file n into SenderGroupBoxm.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6nLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxm.Items.Add(thisLine)
        End Try
        ' Fifteenth block: file o into SenderGroupBoxn.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6oLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxn.Items.Add(thisLine)
        End Try
        ' Sixteenth block: file p into SenderGroupBoxo.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6pLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxo.Items.Add(thisLine)
        End Try
        ' Seventeenth block: file q into SenderGroupBoxp.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6qLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxp.Items.Add(thisLine)
        End Try
        ' Eighteenth block: file r into SenderGroupBoxq.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6rLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxq.Items.Add(thisLine)
        End Try
        ' Nineteenth block: file s into SenderGroupBoxr.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6sLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxr.Items.Add(thisLine)
        End Try
        ' Twentieth and last block: file t into SenderGroupBoxs. Once it finishes, every target
        ' has had exactly one download attempt in this call.
        Try
            Dim request As System.Net.WebRequest = _
           System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL6/CATL6tLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim thisLine As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If Not thisLine = "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Dim thisLine As String = "links.example"
            PlayerControl.SenderGroupBoxs.Items.Add(thisLine)
        End Try

        ' This label comes from Scan.TransferGroupBox, which none of the blocks above fill, so it
        ' shows whatever that box already holds. The Integer count is converted to its digits when
        ' assigned to Text; 12 items show as 12.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The labels are set only after every download so each total includes all appended lines
        ' and any fallback entry. With skipBlankLines False, empty lines raise these totals too.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Labels pair with boxes by the same letter, A with A and b with b, unlike the offset
        ' pairing of files to boxes in the download blocks.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The lower-case label letter and the capital box letter still match, since Visual Basic
        ' names ignore case.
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
        ' The last label covers SenderGroupBoxs, the box filled from file t, which completes the
        ' twenty PlayerControl counts.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

' Fills twenty list controls on the PlayerControl form with lines downloaded from fixed text
' files, then writes each list's item count into its matching label. Each file is fetched by its
' own Try block, in a fixed order: the block opens the response, reads it line by line, trims each
' line and appends it to one list, optionally dropping lines that are empty after trimming. A
' failed download or read does not stop the sequence. That block appends a single placeholder
' entry instead, and the later blocks still run. The lists are appended to and never cleared here,
' so the counts written at the end include whatever each list already held before the call.
Option Compare Text
Imports System.Net
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Math
Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Blocks the calling thread for the whole run: the twenty requests are made one after another,
    ''' and each waits on GetResponse before the next starts. With skipBlankLines False, every line
    ''' of a file becomes an item, including lines that trim to empty; with True, those lines are
    ''' dropped. For example, a file holding "a.example", "   " and " b.example " yields three items
    ''' by default, the middle one empty. With skipBlankLines True it yields two, "a.example" and
    ''' "b.example". Calling the method twice without clearing the lists appends every entry a
    ''' second time.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL20(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Failures are handled per file: any exception inside this Try, whether from the request,
        ' the response or the reading, is caught by this block's Catch, and the next block still
        ' runs. This first block feeds SenderListBox, whose placeholder text differs from the one
        ' used by every other block.
        Try
            ' WebRequest.Create only builds the request object; nothing is sent over the network
            ' until GetResponse is called on the next line.
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATLINKS20.txt")
            ' GetResponse returns a WebResponse that is implicitly narrowed to HttpWebResponse.
            ' For an HTTP error status such as 404 or 500 it throws a WebException instead of
            ' returning. A missing file therefore lands in the Catch and produces the placeholder,
            ' not an empty list.
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' The nested Using blocks dispose the reader, then the stream, then the
                    ' response, even when an exception is thrown partway through reading. The
                    ' connection is therefore released before the Catch runs.
                    Using sr As New StreamReader(dataStream)
                        ' The loop ends when EndOfStream is True. An empty file adds nothing and
                        ' raises no exception, so it gets no fallback entry and its label shows 0.
                        Do While Not sr.EndOfStream
                            ' ReadLine cannot return Nothing here because EndOfStream was checked
                            ' first. Trim strips leading and trailing whitespace, so " x.example "
                            ' is stored as "x.example" and a line of only spaces or tabs becomes
                            ' empty.
                            Dim line As String = sr.ReadLine().Trim()
                            ' The blank check is made on the trimmed text, so whitespace-only
                            ' lines are skipped as well when skipBlankLines is True.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' Without skipping, blank lines become empty items, and they still
                                ' count toward the label totals set at the end.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Lines added before a failure stay in the list. A read that breaks partway leaves a
            ' partial list plus this one placeholder, while a failure at the request stage leaves
            ' just the placeholder, shown as a count of 1.
            PlayerControl.SenderListBox.Items.Add("shopping.com")
        End Try
        ' Each following block repeats the first block's pattern against a different file and
        ' list. The file's suffix letter runs one ahead of the target box's letter: file b goes to
        ' SenderGroupBoxA, c to SenderGroupBoxb, and so on up to file t and SenderGroupBoxs.
        Try
            ' Because this Try is separate, a failed SenderListBox download has no effect here,
            ' and this block starts its own fresh request.
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20bLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every group-box block uses this same placeholder text. A count of 1 on a group-box
            ' label can therefore mean either a one-line file or a failed download.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxb from the c file; whether it succeeds does not depend on the blocks
        ' before it.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20cLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxc from the d file, using the same trimming and blank-line rule as
        ' every other block.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20dLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxd from the e file. Even after several earlier failures, this request
        ' is still attempted.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20eLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxE from the f file. Its count later goes to the label spelled with a
        ' lower-case e.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20fLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxF from the g file; on failure, only this box gets the placeholder.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20gLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxG from the h file. Each block waits for the previous one, so the
        ' total run time is the sum of all twenty requests. A slow response here delays every
        ' later list and all the labels.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20hLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxH from the i file, appending after any items the box already held.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20iLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxi from the j file. Items keep the file's line order.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20jLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxj from the k file; an exception at any point inside this block ends
        ' only this block.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20kLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxk from the l file. Repeated lines are not filtered, so a line that
        ' appears twice in the file becomes two items.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20lLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxl from the m file, with the same placeholder fallback as the other
        ' group boxes.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20mLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxm from the n file. A partial read leaves the lines read so far plus
        ' one placeholder.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20nLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxn from the o file. Its items follow whatever the box held before, in
        ' the file's order.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20oLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxo from the p file; an HTTP error status here ends in the Catch, like
        ' in every block.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20pLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxp from the q file. StreamReader created from a stream alone decodes
        ' as UTF-8 unless a byte-order mark says otherwise.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20qLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxq from the r file, again on the calling thread.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20rLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try
        ' Fills SenderGroupBoxr from the s file. A failure shows up only as the placeholder item;
        ' no message is raised to the caller.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20sLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try
        ' Last download: SenderGroupBoxs is filled from the t file. Once it completes or fails,
        ' control moves straight on to the label updates.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CATL20/CATL20tLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(dataStream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try
        ' Scan.TransferGroupBox is not filled by this method, so this label shows whatever that
        ' list holds once the downloads have finished.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Items.Count is an Integer assigned to a String property, and VB converts it implicitly,
        ' so three items display as "3". The count includes placeholders and any items present
        ' before the call.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Labels and lists pair by the same letter, A with A and b with b, whichever file filled
        ' the list.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The pairing by letter continues even though the label suffix is lower case and the list
        ' suffix upper case, e with E through h with H.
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
        ' The last label pairs with SenderGroupBoxs, which was filled from the t file. All the
        ' labels are set only after every download has finished, so none of them changes while the
        ' requests run.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub


End Class

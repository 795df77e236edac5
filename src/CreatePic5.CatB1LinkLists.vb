' Downloads twenty fixed text files one after another and fills twenty list controls on
' PlayerControl, each line becoming one item, then writes each control's item count into its
' paired label. Each download sits in its own Try block, so a failed request or read adds one
' fixed fallback entry to that control and the method moves on to the next file. Items are only
' ever appended, never cleared, so the counts written at the end include whatever the controls
' held before the call. Option Compare Text makes the file's = and <> string comparisons
' case-insensitive; the only comparison here is against the empty string, which it does not
' change.
Option Compare Text

Imports System.IO

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the twenty downloads strictly in sequence on the calling thread, since GetResponse and
    ''' ReadLine block until data arrives or fails, and returns only after every label has been
    ''' written. skipBlankLines decides whether lines that are empty after trimming become items:
    ''' with False every line is added, so a file of ten lines with two blank ones yields ten items,
    ''' and with True it yields eight. Nothing is returned; all results land in the controls and
    ''' labels.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB1(url As String, Optional skipBlankLines As Boolean = False)

        ' Each of the twenty Try blocks covers one file and one target control, so an exception
        ' here only affects SenderListBox and control passes straight on to the next block.
        Try

            ' Create only builds the request object, and no network traffic happens until
            ' GetResponse. For an https address WebRequest.Create returns an HttpWebRequest, which
            ' is why the response can be cast to HttpWebResponse on the next line.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1LINKS.txt")

            ' GetResponse sends the request and blocks until headers arrive or its Timeout, 100
            ' seconds by default, runs out. A status outside the success range, such as 404, is
            ' raised as a WebException rather than returned, so a missing file lands in the Catch
            ' below instead of producing an empty list.
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                ' The three nested Using blocks dispose reader, stream and response in reverse
                ' order of creation, even when an exception leaves the loop early, so each
                ' connection is released before the next block opens another.
                Using responseStream As Stream = response.GetResponseStream()

                    ' StreamReader with no encoding argument decodes as UTF-8 and switches
                    ' encoding only if the stream starts with a byte order mark, so a file saved
                    ' in another encoding without a mark may show garbled characters in the
                    ' control.
                    Using loReader As New StreamReader(responseStream)


                        ' EndOfStream is True once no more characters can be read, and that ends the
                        ' loop. An empty file adds nothing, and since no exception is raised it
                        ' gets no fallback entry either, so its box stays as it was.
                        Do While Not loReader.EndOfStream

                            ' ReadLine drops the line terminator, whether CR, LF or CR LF, and
                            ' Trim then strips leading and trailing white space, so "  item one
                            ' <tab>" becomes "item one" and a line holding only spaces becomes an
                            ' empty string. ReadLine does not return Nothing here, because
                            ' EndOfStream was False just before.
                            Dim thisLine As String = loReader.ReadLine().Trim()

                            ' The flag is read per line but never changes during the call, so
                            ' every file in this method is filtered either entirely or not at all.
                            If skipBlankLines = True Then

                                ' Only a line that is empty after Trim is dropped; Option Compare
                                ' Text has no effect on a comparison with the empty string, so any
                                ' line with at least one non-white-space character is kept.
                                If thisLine <> "" Then

                                    ' Items.Add appends to the end of the control's existing list
                                    ' and nothing in this method clears it, so calling the method
                                    ' twice lists every line twice and doubles the count shown in
                                    ' the label.
                                    PlayerControl.SenderListBox.Items.Add(thisLine)

                                End If

                            Else

                                ' With skipBlankLines False, blank lines become empty-string items
                                ' that still count, so a file of "a", "", "b" gives three items
                                ' here and two when the flag is True.
                                PlayerControl.SenderListBox.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            ' Any exception, from the request, the response or a read partway through the file,
            ' ends this block. Lines already added stay in the control and one fallback string is
            ' appended after them, so a file that fails after four lines leaves five new items,
            ' while a request that fails outright leaves exactly one.
            PlayerControl.SenderListBox.Items.Add("links.example")

        End Try


        ' The second block repeats the same steps for SenderGroupBoxA. It runs whether or not the
        ' first succeeded, because the first block's exception never escapes its own Catch.
        Try

            ' From here on the letter in each requested file name runs one ahead of the target
            ' control's letter: the b file fills SenderGroupBoxA, the c file fills
            ' SenderGroupBoxb, and so on up to the t file and SenderGroupBoxs.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1bLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxA.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxA.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            ' Same fallback rule as the first block: a failure here adds one entry to
            ' SenderGroupBoxA and leaves every other control untouched.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")

        End Try


        Try

            ' Adding or removing a file means changing a whole Try block plus its matching label
            ' assignment at the end of the method, since each file, control and label triple is
            ' written out separately.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1cLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxb.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxb.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxb.Items.Add("links.example")

        End Try


        Try

            ' Because the blocks run one after another, slow responses add up: if each request
            ' waited out the 100-second default timeout, the twenty blocks together could hold the
            ' caller for about 2000 seconds, over half an hour, before any label is updated.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1dLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxc.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxc.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxc.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1eLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        ' EndOfStream on a network stream may itself block while it waits for the
                        ' next chunk of data, so a stalled transfer holds the loop at this check
                        ' rather than ending it.
                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxd.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxd.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxd.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1fLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    ' Visual Basic identifiers ignore case, so the mixed capitals
                                    ' across blocks, such as SenderGroupBoxE here against
                                    ' SenderGroupBoxb elsewhere, make no difference to which
                                    ' member is reached.
                                    PlayerControl.SenderGroupBoxE.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxE.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxE.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1gLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxF.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxF.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxF.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1hLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxG.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxG.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxG.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1iLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxH.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxH.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxH.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1jLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxi.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxi.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxi.Items.Add("links.example")

        End Try


        Try

            ' Items.Add does not reject duplicate strings, so a line that appears three times in a
            ' file becomes three separate items and adds three to the count.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1kLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxj.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxj.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxj.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1lLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxk.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxk.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxk.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1mLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxl.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxl.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxl.Items.Add("links.example")

        End Try


        Try

            ' A newline after the final line does not produce an extra empty item: for content
            ' "a", newline, "b", newline, ReadLine returns "a" and "b" and EndOfStream then
            ' becomes True.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1nLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxm.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxm.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxm.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1oLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxn.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxn.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxn.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1pLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxo.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxo.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxo.Items.Add("links.example")

        End Try


        Try

            ' Items are added in the order the lines appear in the file, so the control's order
            ' follows the file's order.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1qLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxp.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxp.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxp.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1rLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxq.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxq.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxq.Items.Add("links.example")

        End Try


        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1sLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxr.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxr.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxr.Items.Add("links.example")

        End Try


        Try

            ' This last download fills SenderGroupBoxs; after its Try block ends, control moves on
            ' to the count labels whatever the outcome of each download.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB1/CATB1tLINKS.txt")

            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

                Using responseStream As Stream = response.GetResponseStream()

                    Using loReader As New StreamReader(responseStream)


                        Do While Not loReader.EndOfStream

                            Dim thisLine As String = loReader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                If thisLine <> "" Then

                                    PlayerControl.SenderGroupBoxs.Items.Add(thisLine)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxs.Items.Add(thisLine)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxs.Items.Add("links.example")

        End Try

        ' This label shows the count of Scan.TransferGroupBox, which none of the twenty blocks
        ' above fill, so its value depends only on what the control already holds. The Integer
        ' Count is converted to text implicitly, so 12 items display as "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' Counts are read only after all twenty blocks finish, so each label reflects lines added,
        ' any fallback entry and items present before the call; reading a 30-line file with
        ' skipBlankLines False into an empty SenderListBox shows "30".
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count

        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count

        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count

        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count

        ' Label suffixes match their control's letter, not the file name: PiclistboxLbQtye shows
        ' the count of SenderGroupBoxE, which was filled from the f file.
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

        ' This is the last of the twenty control labels and pairs with the twentieth block, so a
        ' new file block needs its own matching line here or its control's count is never shown.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


    End Sub

End Class

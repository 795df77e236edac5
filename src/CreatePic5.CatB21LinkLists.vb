' Fills nineteen list controls on PlayerControl with lines read from nineteen fixed text files on
' a web server, then writes each list's item count into a matching label. Each download sits in
' its own Try block and runs synchronously, one after another, so a failed request adds one
' placeholder entry to its list and control moves on to the next file. Items are only appended and
' never cleared, so the lists keep whatever they held before the call. Option Compare Text makes
' string comparisons in this file, such as the blank-line test, case-insensitive.
Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blocks the calling thread until every request has finished or failed, because each
    ''' GetResponse call waits for the server. The total time is the sum of all nineteen round
    ''' trips. When skipBlankLines is False, blank or whitespace-only lines are added as
    ''' empty-string items. When it is True, they are dropped. For a file holding "a", "  ", "b" the
    ''' list gains three items in the first case and two in the second.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB21(url As String, Optional skipBlankLines As Boolean = False)
        ' Any exception raised in this block lands in the Catch below. That covers a failed
        ' connection, an error status code (GetResponse raises WebException for those) and a
        ' failure partway through reading.
        Try
            ' WebRequest.Create picks the HTTP handler from the https scheme, so the object is an
            ' HttpWebRequest. No timeout is set here, so the library default applies to each
            ' request.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21LINKS.txt")
            ' GetResponse is declared to return WebResponse. Assigning it to an HttpWebResponse
            ' variable relies on an implicit narrowing conversion, which compiles only with Option
            ' Strict off. The nested Using blocks dispose reader, stream and response in reverse
            ' order, even when an exception leaves the block.
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' The single-argument StreamReader constructor reads UTF-8 by default and
                    ' switches encoding if the data starts with a byte order mark.
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        ' EndOfStream is True once no further character can be read. Because a
                        ' character is available whenever the loop body runs, ReadLine below
                        ' returns a string, not Nothing, and Trim has something to work on.
                        Do While Not reader.EndOfStream
                            ' skipBlankLines keeps the same value for the whole call, yet it is
                            ' tested once per line. Either branch reads exactly one line per pass,
                            ' so the loop always advances.
                            If skipBlankLines Then
                                ' ReadLine splits on CR, LF or CR LF and returns the line without
                                ' its terminator. Trim then removes surrounding whitespace, so "
                                ' abc  " becomes "abc" and "   " becomes the empty string.
                                Dim line As String = reader.ReadLine().Trim()
                                ' A line made only of spaces or tabs has already been trimmed to
                                ' the empty string, so this test drops it as well as truly empty
                                ' lines.
                                If line <> "" Then
                                    ' Lines are added in file order. ListBox items are not
                                    ' de-duplicated, so a line repeated in the file appears that
                                    ' many times.
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderListBox.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Lines added before the failure stay in the list, so a download that breaks midway
            ' leaves partial content followed by this placeholder. The placeholder also counts
            ' toward the quantity label later. For example, a failed download into an empty list
            ' shows a count of 1.
            PlayerControl.SenderListBox.Items.Add("start.example")
        End Try

        ' From here on, the file letter runs one ahead of the control suffix. File b feeds
        ' SenderGroupBoxA, file c feeds SenderGroupBoxb, and so on up to file t feeding
        ' SenderGroupBoxs.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21bLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxA.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxA.Items.Add("start.example")
        End Try

        ' Each block opens its own request, response and reader and shares nothing with its
        ' neighbours. A slow or failing server for one file delays only that block, apart from the
        ' sequential wait.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21cLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxb.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("start.example")
        End Try

        ' The block pattern is identical throughout; only the file name and the target control
        ' change. An edit to the reading or fallback logic has to be repeated in all nineteen
        ' blocks to keep them consistent.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21dLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxc.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("start.example")
        End Try

        ' The Catch neither rethrows nor records the exception. The placeholder entry is the only
        ' visible sign that this file failed, and the next block runs regardless.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21eLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxd.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("start.example")
        End Try

        ' File f lands in SenderGroupBoxE. Its label is PiclistboxLbQtye, whose letter is
        ' lower-case while the control's is upper-case.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21fLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxE.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("start.example")
        End Try

        ' An empty file is not a failure. EndOfStream is True at once, the loop body never runs
        ' and the list gains nothing, not even the placeholder.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21gLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxF.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("start.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21hLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxG.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("start.example")
        End Try

        ' File i feeds SenderGroupBoxH, keeping the one-letter offset between file names and
        ' control suffixes.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21iLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        ' In the "Else : statement" form below, the colon puts the single Add call
                        ' on the same line as Else. It acts as the whole Else body.
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxH.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("start.example")
        End Try

        ' File j feeds SenderGroupBoxi. Lower-case i here and upper-case H in the previous block
        ' are distinct members only by spelling, since Visual Basic names ignore case but each
        ' suffix letter differs.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21jLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxi.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("start.example")
        End Try

        ' Calling the method again appends a second copy of every file's lines to these lists,
        ' because nothing removes existing items first.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21kLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxj.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("start.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21lLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxk.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("start.example")
        End Try

        ' File m feeds SenderGroupBoxl. As in every block, trimming happens before the blank test,
        ' so no item ever carries leading or trailing whitespace.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21mLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxl.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("start.example")
        End Try

        ' File n feeds SenderGroupBoxm. A partially transferred response still yields the lines
        ' received before the error, followed by the placeholder from the Catch.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21nLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxm.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("start.example")
        End Try

        ' If reading throws here, the Using blocks close the reader and response before the Catch
        ' adds its placeholder, so no connection stays open across blocks.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21oLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxn.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("start.example")
        End Try

        ' File p feeds SenderGroupBoxo. The list is updated item by item as lines arrive, but
        ' nothing here forces a repaint until the method returns.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21pLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxo.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("start.example")
        End Try

        ' File q feeds SenderGroupBoxp. Any exception type is caught, not only network errors.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21qLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxp.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("start.example")
        End Try

        ' File r feeds SenderGroupBoxq. A server that answers with an error status raises
        ' WebException from GetResponse before any line is read, so this list gains only the
        ' placeholder.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21rLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxq.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("start.example")
        End Try

        ' File s feeds SenderGroupBoxr, the second-to-last download before the counts are written.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21sLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxr.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("start.example")
        End Try

        ' File t feeds SenderGroupBoxs, the last download. The count labels below are set only
        ' after this block ends, so they show final totals rather than progress.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/catalog/CATEGORIES/CATB21/CATB21tLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            If skipBlankLines Then
                                Dim line As String = reader.ReadLine().Trim()
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else : PlayerControl.SenderGroupBoxs.Items.Add(reader.ReadLine().Trim())
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("start.example")
        End Try

        ' Nothing in this method adds to Scan.TransferGroupBox, so its label reflects whatever
        ' that list already held. The Integer count is converted implicitly to a string, so 12
        ' items give the text "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Each count includes any placeholder and, when skipBlankLines is False, any empty-string
        ' items. The number is therefore the list's item count, not the number of real lines.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here the label suffixes follow the control suffixes, A through s, not the file
        ' letters, which run one ahead.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Labels e through h pair with controls E through H. The label letter is lower-case and
        ' the control letter upper-case, and the pairing is by letter.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        ' Labels l through s follow the same one-to-one pairing with their SenderGroupBox
        ' controls. Each label is set exactly once per call.
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' This last assignment closes the method. Every label now shows the total for its list,
        ' including items that were present before the call.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
End Class

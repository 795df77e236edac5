' Fills twenty list controls on PlayerControl from twenty plain-text files fetched over HTTP, one
' item per line, then writes each list's item count into a matching label. The single method runs
' the same request, read and add sequence twenty times in a fixed order, each time in its own Try
' block, so a failing source adds one placeholder entry to its own list and control moves on to
' the next source. The optional flag decides whether blank lines become empty items or are
' dropped. All requests are synchronous, so the call returns only after every source has been read
' or has failed. The counts are written last, so they reflect everything added.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends and never replaces, because no list is cleared here. Calling it twice puts each line
    ''' into its list twice and adds a second placeholder for each failed source. With
    ''' skipBlankLines False (the default), a three-line file whose middle line is blank gives three
    ''' items, the middle one empty. With True it gives two.
    ''' </summary>
    Public Sub ReturnTextFromURLCat4(url As String, Optional skipBlankLines As Boolean = False)

        ' Each source sits in its own Try. An exception from one request or read is caught by that
        ' block's Catch and does not stop the requests that follow.
        Try
            ' The address is fixed in the call. For an https address WebRequest.Create returns an
            ' HttpWebRequest, which is why the response can be cast to HttpWebResponse on the next
            ' line.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4LINKS.txt")
            ' GetResponse blocks until the server answers. It throws a WebException for a failed
            ' connection or an error status such as 404, which sends control to the Catch below.
            ' The nested Using blocks close the reader, the stream and the response in reverse
            ' order, even when reading throws.
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    ' StreamReader is built without an explicit encoding. It decodes as UTF-8
                    ' unless the content starts with a byte order mark for another encoding.
                    Using reader = New StreamReader(stream)
                        ' EndOfStream is True only at the end of the stream, so the loop reads every
                        ' line, including a last line with no line break. An empty file adds
                        ' nothing and is not treated as a failure, so its list gets no default
                        ' entry and its count stays as it was.
                        Do While (Not reader.EndOfStream)
                            ' EndOfStream has just returned False, so ReadLine returns a line here
                            ' rather than Nothing, and Trim can be called on it. Trimming before
                            ' the test means a line of only spaces or tabs counts as blank when
                            ' skipping. With skipping off, such a line goes in as an empty string.
                            Dim line As String = reader.ReadLine.Trim
                            ' Only the skip flag changes what is added. No other filtering,
                            ' de-duplication or validation happens, so repeated lines in a file
                            ' become repeated items.
                            If skipBlankLines Then
                                ' Option Compare Text applies to this inequality, but against an
                                ' empty string that makes no difference. Only a line whose trimmed
                                ' length is zero is skipped.
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception adds one fixed placeholder item. If the failure came partway through
            ' reading, the lines already added stay and the placeholder follows them, so the list
            ' can hold part of a file plus this entry. The exception itself is not shown or kept.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try
        Try
            ' From here on, the file letter runs one ahead of the list letter. CAT4b fills
            ' SenderGroupBoxA, CAT4c fills SenderGroupBoxb, and so on until CAT4t fills
            ' SenderGroupBoxs. Keep files and lists paired this way when adding or removing a
            ' source.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4bLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            ' Same fallback as the first source: one placeholder goes into this list only, and the
            ' other lists are unaffected.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try
        Try
            ' The requests run one after another. The total wait is the sum of all twenty response
            ' times, and a slow answer for one file delays every later list.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4cLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' Controls are reached through PlayerControl by name. VB
                                    ' identifiers ignore case, so SenderGroupBoxb and
                                    ' SenderGroupBoxB name the same control.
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
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4dLINKS.txt")
            ' No Timeout is set on the request, so the HttpWebRequest default applies. One
            ' unreachable source can hold the whole call for that long before its placeholder is
            ' added.
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4eLINKS.txt")
            ' Nothing checks the content type of the response. Any body returned with a success
            ' status is split into items line by line, whatever its format.
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4fLINKS.txt")
            ' DirectCast throws InvalidCastException rather than returning Nothing when the types
            ' do not match. That case also ends in this block's Catch.
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4gLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try
        Try
            ' Each block creates its own request, reader and line variable. The blocks share
            ' nothing except the target lists. Reordering them changes only the order of waiting,
            ' not any list's contents.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4hLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try
        Try
            ' CAT4i fills SenderGroupBoxH. The one-letter offset set up at the second source still
            ' holds here.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4iLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try
        Try
            ' CAT4j fills SenderGroupBoxi. A source that answers with a success status is read to
            ' its end before the next request starts, so lists fill strictly in this top-to-bottom
            ' order.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4jLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4kLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try
        Try
            ' CAT4l fills SenderGroupBoxk, whose count goes to PiclistboxLbQtyk at the end. A new
            ' source needs three names kept in step: the file, the list, and the label assignment
            ' below.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4lLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4mLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try
        Try
            ' CAT4n fills SenderGroupBoxm. A failure here affects only this list and its count,
            ' which shows 1 when nothing was read before the error.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4nLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4oLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try
        Try
            ' CAT4p fills SenderGroupBoxo. Items go in file order, after any items the list
            ' already held.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4pLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try
        Try
            ' Per-line work is only Trim and Add. Leading and trailing whitespace is removed but
            ' inner spaces stay, so a line of "  a b  " becomes the item "a b".
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4qLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try
        Try
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4rLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try
        Try
            ' CAT4s fills SenderGroupBoxr. Lines added before a read error stay in this list, so
            ' its count can include a partial file plus the placeholder.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4sLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try
        Try
            ' Last source in the sequence. Every exception is caught, so once this Try ends
            ' control always reaches the count updates below, whether this source succeeded or
            ' failed.
            Dim request = WebRequest.Create("https://links.example/CATEGORIES/CAT4/CAT4tLINKS.txt")
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using stream = response.GetResponseStream
                    Using reader = New StreamReader(stream)
                        Do While (Not reader.EndOfStream)
                            Dim line As String = reader.ReadLine.Trim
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
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try
        ' This count is for a list on Scan that this method does not fill, so it reports whatever
        ' that list already held. Each Count is an Integer assigned to a Text property and relies
        ' on implicit conversion to String; for example, 12 items show as 12.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts are written after all twenty sources are done. Each includes every line appended
        ' now, any items present before the call, and the placeholder when a source failed. A
        ' source that failed before reading anything shows exactly 1. With skipBlankLines False,
        ' empty items count too: a file of 10 lines, 2 of them blank, shows 10.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' This label pairs with the list filled from CAT4b, not CAT4a, because of the one-letter
        ' offset between files and lists.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Label suffixes differ in case from their lists, as with PiclistboxLbQtye and
        ' SenderGroupBoxE. Case does not matter in VB names, so each label still reads its
        ' matching list.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        ' SenderGroupBoxl holds the lines from CAT4m. The letter l here is the list's own suffix,
        ' not the file's.
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' Last pairing: the label ending in s shows the count of SenderGroupBoxs, the list filled
        ' from CAT4t.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

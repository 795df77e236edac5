' Downloads twenty text files one after another and loads each file's trimmed lines, in file
' order, into its own list on PlayerControl, then refreshes the quantity labels beside those
' lists. Every download sits in its own Try block, so a failed request or read only adds one fixed
' entry to that list, and the next download still runs. Items are appended to whatever each list
' already holds, and nothing here clears them, so a second call adds all the lines again. The
' labels are set only after all twenty blocks finish, so they show the final counts. Option
' Compare Text makes string comparisons in this file case-insensitive, which has no effect on the
' blank-line test against an empty string.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' skipBlankLines defaults to False, which keeps blank lines as empty items; True drops them.
    ''' For a response holding "a", "   " and "b", False gives three items ("a", "", "b") and True
    ''' gives two. All twenty requests run synchronously on the calling thread, so a call from a UI
    ''' event leaves the form unresponsive until every request has completed or failed.
    ''' </summary>
    Sub ReturnTextFromURLCATL7(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' The first block fills SenderListBox from the CATLINKS7 file. The other nineteen blocks
        ' repeat the same pattern, each with its own file and target list.
        Try
            ' WebRequest.Create picks the HTTP handler from the https scheme and sends nothing
            ' yet. The request goes out only when GetResponse is called.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATLINKS7.txt")

            ' GetResponse blocks until the headers arrive. It throws a WebException for a failed
            ' connection, a timeout or a non-success status such as 404, and control then jumps
            ' straight to Catch. Its WebResponse result is narrowed to HttpWebResponse by an
            ' implicit conversion, which the compiler permits only with Option Strict off.
            Using response As HttpWebResponse = request.GetResponse()
                ' The nested Using blocks dispose the reader, stream and response in reverse
                ' order, even when an exception escapes. This releases the connection before the
                ' next block sends its request. Responses left open can hold pooled connections
                ' and stall later requests to the same host.
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            ' EndOfStream is True at end of stream, so ReadLine never returns
                            ' Nothing here and calling Trim on it cannot fail. Trimming before the
                            ' blank test means a line holding only spaces or tabs counts as blank.
                            Dim lineText As String = reader.ReadLine.Trim
                            ' The flag is tested for every line. Both branches add the same
                            ' trimmed text, so the only difference is whether empty results are
                            ' kept.
                            If skipBlankLines Then
                                ' A line that was empty, or held only whitespace before trimming,
                                ' equals the empty string here and is not added.
                                If lineText <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(lineText)
                                End If
                            Else
                                ' Blank lines become empty list items here, and they count toward
                                ' the quantity label set at the end of the method.
                                PlayerControl.SenderListBox.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception from the Try lands here, including one thrown partway through reading.
            ' Lines already added stay in the list, and this entry is appended after them, so a
            ' file that fails after 5 lines leaves 6 items. If nothing was read, the list gains
            ' exactly one item and its label later shows 1.
            PlayerControl.SenderListBox.Items.Add("xbox.com")
        End Try

        ' From this block on, the file's suffix letter runs one step ahead of the list it fills.
        ' The "b" file fills SenderGroupBoxA, the "c" file fills SenderGroupBoxb, and so on, up to
        ' the "t" file, which fills SenderGroupBoxs.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7bLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            ' The same trim-then-test rule as the first block applies, so a line
                            ' holding only spaces or tabs is blank here too.
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This fallback entry differs from the one the first block adds. Every group box from
            ' A through s receives this same entry on failure.
            PlayerControl.SenderGroupBoxA.Items.Add("fallback.example")
        End Try

        ' The "c" file fills SenderGroupBoxb. The blocks run strictly in order, and each
        ' GetResponse must return or time out before the next block starts. With the default
        ' HttpWebRequest timeout of 100 seconds, one unresponsive server can hold up the whole
        ' method for that long before this block's fallback appears.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7cLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("fallback.example")
        End Try

        ' The "d" file fills SenderGroupBoxc. Visual Basic identifiers ignore case, so the mix of
        ' lowercase and uppercase letters in these control names makes no difference to the
        ' compiler.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7dLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("fallback.example")
        End Try

        ' The "e" file fills SenderGroupBoxd, whose count is shown later in PiclistboxLbQtyd.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7eLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("fallback.example")
        End Try

        ' The "f" file fills SenderGroupBoxE. The label updated for it at the end is spelled
        ' PiclistboxLbQtye, which refers to the same name regardless of case.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7fLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("fallback.example")
        End Try

        ' The "g" file fills SenderGroupBoxF. If the response body is empty, EndOfStream is True
        ' at once and the loop never runs. No item and no fallback entry are added, and the label
        ' shows whatever the list already held.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7gLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("fallback.example")
        End Try

        ' The "h" file fills SenderGroupBoxG. A final line ending does not produce an extra blank
        ' item: a body of "a", newline, "b", newline yields two items even when skipBlankLines is
        ' False, because EndOfStream turns True after "b" is read.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7hLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("fallback.example")
        End Try

        ' The "i" file fills SenderGroupBoxH. ReadLine splits on CR, LF or CR LF, so the file may
        ' use any of these line endings.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7iLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("fallback.example")
        End Try

        ' The "j" file fills SenderGroupBoxi. This code makes no duplicate check, so a line that
        ' appears twice in the file, or that was already in the list, is added again.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7jLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("fallback.example")
        End Try

        ' The "k" file fills SenderGroupBoxj. A StreamReader built without an encoding reads UTF-8
        ' and switches only when the body starts with a byte-order mark, so a file saved in
        ' another code page can show wrong characters.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7kLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("fallback.example")
        End Try

        ' The "l" file fills SenderGroupBoxk. When the status is not a success, GetResponse throws
        ' before any body is read, so a server error page never reaches the list; only the
        ' fallback entry does.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7lLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("fallback.example")
        End Try

        ' The "m" file fills SenderGroupBoxl. Catch As Exception takes every exception type, so a
        ' network failure cannot be told apart from any other error raised inside the block.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7mLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("fallback.example")
        End Try

        ' The "n" file fills SenderGroupBoxm. The caught exception is neither logged nor shown, so
        ' the only visible sign of a failure is the fallback entry at the end of the list.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7nLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("fallback.example")
        End Try

        ' The "o" file fills SenderGroupBoxn. Trim removes whitespace only at both ends of a line;
        ' " a b " becomes "a b", and the inner space is kept.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7oLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("fallback.example")
        End Try

        ' The "p" file fills SenderGroupBoxo. Items are added in the order the lines appear in the
        ' file, so the list keeps the server's ordering.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7pLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("fallback.example")
        End Try

        ' The "q" file fills SenderGroupBoxp. The single skipBlankLines flag applies to all twenty
        ' lists alike; one call cannot keep blanks in one list and drop them in another.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7qLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("fallback.example")
        End Try

        ' The "r" file fills SenderGroupBoxq. The fallback entry is counted like any other item,
        ' so a label showing 1 cannot tell a one-line file apart from a failed download.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7rLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("fallback.example")
        End Try

        ' The "s" file fills SenderGroupBoxr, and its count goes to PiclistboxLbQtyr.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7sLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("fallback.example")
        End Try

        ' The "t" file fills SenderGroupBoxs in the last download. Because every block catches its
        ' own exceptions, control always reaches the label updates below.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7tLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    ' Open the stream using a StreamReader for easy access.
                    Using reader As New StreamReader(dataStream)

                        ' Read the content.
                        While Not reader.EndOfStream
                            Dim lineText As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If lineText <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(lineText)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(lineText)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("fallback.example")
        End Try

        ' This label reads a list on the Scan form that this method never fills, so it only
        ' reflects whatever TransferGroupBox holds at this moment.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count()
        ' Each Integer count is converted implicitly to label text. For example, a file of 12
        ' lines, 3 of them blank, shows "9" when skipBlankLines is True and "12" when it is False,
        ' plus any items the list held before the call.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count()
        ' From here, each label's letter matches its list's letter, not the downloaded file's
        ' letter; PiclistboxLbQtyA counts the items that came from the "b" file.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count()
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count()
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count()
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count()
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count()
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count()
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count()
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count()
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count()
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count()
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count()
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count()
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count()
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count()
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count()
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count()
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count()
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count()
        ' This last label counts SenderGroupBoxs, which holds the items loaded from the "t" file.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count()
    End Sub
End Class

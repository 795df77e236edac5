' Downloads nineteen fixed text files and appends their lines to nineteen list controls on the
' PlayerControl form, then writes each list's item count into a matching label.
' ReturnTextFromURLCatB11 runs the downloads one after another on the calling thread, each in its
' own Try block, so a failed download affects only its own list and the later ones still run.
' Lines are trimmed before they are added, and empty ones can be dropped; a failure appends a
' single fallback entry instead. No list is cleared first, so a second call appends to what the
' lists already hold. Option Compare Text makes string comparisons in this file case-insensitive,
' which leaves the empty-string test below unchanged.
Option Compare Text

Imports System.Net
Imports System.IO
Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' When skipBlankLines is True, a line that is empty after trimming is left out of its list.
    ''' When it is False, such a line is added as an empty entry. The method blocks until all
    ''' nineteen requests have finished or failed, so a slow server stalls the caller for every file
    ''' in turn.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB11(url As String, Optional skipBlankLines As Boolean = False)

        ' The first block feeds CATB11LINKS into SenderListBox. The Try wraps request creation,
        ' the response and the reading, so any exception from them jumps straight to the Catch,
        ' such as a DNS or connection error, or a WebException thrown for a non-success HTTP
        ' status like 404.
        Try
            ' For an https address WebRequest.Create returns an HttpWebRequest, which is why the
            ' DirectCast on the next line succeeds. GetResponse sends the request synchronously
            ' and waits for the reply headers.
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11LINKS.txt")
            ' Using disposes the response, and so releases the connection, even when reading
            ' throws partway through.
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                ' StreamReader decodes as UTF-8 by default and switches encoding if the file
                ' starts with a byte-order mark.
                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    ' EndOfStream is True once the stream has no more characters. An empty file
                    ' adds nothing and gets no fallback entry, so its list stays as it was.
                    While (Not reader.EndOfStream)
                        ' ReadLine splits on CR, LF or CRLF, and a final newline does not yield an
                        ' extra empty line. Trim strips leading and trailing whitespace. For
                        ' example, the text "  a.example \r\n   \r\nb.example\r\n" gives
                        ' "a.example", "" and "b.example".
                        Dim line = reader.ReadLine().Trim()
                        ' In that example, skipBlankLines True adds two items, while False adds
                        ' three, the middle one empty.
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Else
                            ' This branch keeps whitespace-only lines as empty entries, and those
                            ' count toward the quantity labels set at the end.
                            PlayerControl.SenderListBox.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            ' If the failure happens after some lines were read, those lines stay in the list and
            ' the fallback is appended after them. A list can therefore hold real entries plus
            ' "homepage.example".
            PlayerControl.SenderListBox.Items.Add("homepage.example")
        End Try

        ' From here on each file letter maps to the control one letter earlier: CATB11b feeds
        ' SenderGroupBoxA, c feeds b, and so on up to t feeding s. Changing a file name or a
        ' control means keeping that offset aligned.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11bLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxA.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            ' The fallback here is the same text as for every other list, so the entry alone does
            ' not show which download failed.
            PlayerControl.SenderGroupBoxA.Items.Add("homepage.example")
        End Try

        ' CATB11c fills SenderGroupBoxb. This block runs whatever happened to the two before it,
        ' because the earlier Catch blocks swallow their exceptions.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11cLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxb.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("homepage.example")
        End Try

        ' CATB11d fills SenderGroupBoxc. Like every block, it appends to the list without reading
        ' or checking its current contents.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11dLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxc.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("homepage.example")
        End Try

        ' CATB11e fills SenderGroupBoxd.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11eLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxd.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("homepage.example")
        End Try

        ' CATB11f fills SenderGroupBoxE. Control names mix upper and lower case, but Visual Basic
        ' identifiers are case-insensitive, so the case does not affect binding.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11fLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxE.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("homepage.example")
        End Try

        ' CATB11g fills SenderGroupBoxF.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11gLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxF.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("homepage.example")
        End Try

        ' CATB11h fills SenderGroupBoxG.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11hLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxG.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("homepage.example")
        End Try

        ' CATB11i fills SenderGroupBoxH.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11iLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxH.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("homepage.example")
        End Try

        ' CATB11j fills SenderGroupBoxi.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11jLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxi.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("homepage.example")
        End Try

        ' CATB11k fills SenderGroupBoxj.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11kLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxj.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("homepage.example")
        End Try

        ' CATB11l fills SenderGroupBoxk.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11lLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxk.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("homepage.example")
        End Try

        ' CATB11m fills SenderGroupBoxl.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11mLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxl.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("homepage.example")
        End Try

        ' CATB11n fills SenderGroupBoxm.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11nLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxm.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("homepage.example")
        End Try

        ' CATB11o fills SenderGroupBoxn.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11oLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxn.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("homepage.example")
        End Try

        ' CATB11p fills SenderGroupBoxo.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11pLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxo.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("homepage.example")
        End Try

        ' CATB11q fills SenderGroupBoxp.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11qLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxp.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("homepage.example")
        End Try

        ' CATB11r fills SenderGroupBoxq.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11rLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxq.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("homepage.example")
        End Try

        ' CATB11s fills SenderGroupBoxr.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11sLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxr.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("homepage.example")
        End Try

        ' CATB11t fills SenderGroupBoxs, the last of the nineteen downloads. The count labels
        ' below are set only after it finishes, so they reflect every block above.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11tLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                    While (Not reader.EndOfStream)
                        Dim line = reader.ReadLine().Trim()
                        If skipBlankLines Then
                            If line <> "" Then
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxs.Items.Add(line)
                        End If
                    End While
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("homepage.example")
        End Try

        ' Nothing in this method fills Scan.TransferGroupBox, so this label shows whatever that
        ' list holds right now. Items.Count is an Integer converted to text when assigned to Text;
        ' for example, 7 items gives "7".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The count includes the fallback entry, so a failed download shows at least 1, never 0.
        ' When skipBlankLines is False it also includes empty entries. Because lists are never
        ' cleared, a second call adds on top of the first: 5 lines read twice shows 10.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' From here each label letter matches its list letter (PiclistboxLbQtyA for
        ' SenderGroupBoxA), not the file letter, which runs one ahead.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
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
        ' The last label pairs with SenderGroupBoxs, which the CATB11t file fills. Adding another
        ' list means adding its own Try block above and its own label line here.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub


End Class

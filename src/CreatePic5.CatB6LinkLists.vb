' Fills twenty list controls on the PlayerControl form with lines of text downloaded from twenty
' remote files, one file per list, and then writes each list's item count into a paired label. The
' method runs twenty Try blocks of the same shape one after another. Each block opens a web
' request, reads the response line by line, trims every line and appends it to its list,
' optionally dropping lines that end up empty. A block that throws adds one fixed text entry to
' its own list instead, and control moves on to the next block, so one failed download does not
' stop the rest. Items are only appended, never cleared, so the counts written at the end include
' anything the lists held before the call.
Option Compare Text
Imports System.Net
Imports System.Net.WebRequest
Imports AxWMPLib
Imports ShockwaveFlashObjects
Imports System.Windows.Forms
Imports System.IO
Imports System.Net.mime.MediaTypeNames
Imports WMPLib
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All work is synchronous on the calling thread. Each GetResponse waits until its server
    ''' answers or fails, and the blocks run strictly in order, so the total time is the sum of
    ''' twenty round trips. skipBlankLines only decides whether trimmed empty lines are kept. With
    ''' the default False, a file reading "  a ", "" and "b" gives three items: "a", "" and "b".
    ''' With True it gives two: "a" and "b". Calling the method again appends a second copy of every
    ''' line to every list.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB6(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            ' The address is fixed inside the block. This first file, with no letter suffix, fills
            ' SenderListBox. The suffixed files fill the SenderGroupBox lists, each named one
            ' letter earlier than its file's suffix: b fills A, c fills b, and so on up to t
            ' filling s.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6LINKS.txt")
            ' GetResponse raises WebException on connection failures and on non-success HTTP
            ' status codes such as 404. The CType raises InvalidCastException if the response is
            ' not an HTTP one. Both go to the Catch below. The nested Using blocks dispose the
            ' reader, the stream and the response in reverse order, even when an exception
            ' escapes.
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        ' EndOfStream is True at the end of the stream, which ends the loop. An
                        ' empty file adds nothing, and the list keeps whatever it already held.
                        While Not sr.EndOfStream
                            ' ReadLine strips the terminator, whether CR, LF or CRLF. Trim then
                            ' removes leading and trailing whitespace, so a line holding only
                            ' spaces or tabs becomes empty and counts as blank in the check below.
                            Dim line As String = sr.ReadLine().Trim()
                            ' Only trimmed-empty lines are filtered out. Duplicate lines are added
                            ' as often as they occur, and the text gets no other check before it
                            ' becomes an item.
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' With skipBlankLines False every line read becomes an item, so
                                ' this list grows by exactly the number of lines in the file.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This runs when any step of the block throws, before the first line or partway
            ' through. In the second case, the lines already added stay in the list and this fixed
            ' entry follows them, so the count covers both. The exception itself is discarded, and
            ' nothing records which download failed.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try

        ' Each block has its own Try, so a failure above has no effect here. This block reads the
        ' suffix-b file into SenderGroupBoxA with the same read, trim and filter steps.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6bLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This is the same fallback as in the first block. If SenderGroupBoxA was empty before
            ' the call, a failed download still leaves it with one item, so its count label shows
            ' "1" rather than "0".
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try
        ' From here on the blocks repeat the pattern exactly, changing only the file suffix and
        ' the target list. A change to the reading or filtering rule has to be copied into every
        ' block, or the lists will be filled under different rules.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6cLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try
        Try
            ' The suffix-d file fills SenderGroupBoxc. An empty response body leaves the list
            ' unchanged, because the loop runs zero times and no exception occurs, so the fallback
            ' entry is not added.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6dLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try
        Try
            ' The suffix-e file fills SenderGroupBoxd. A timeout on this request ends only this
            ' block; later blocks still make their own requests.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6eLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try
        Try
            ' The suffix-f file fills SenderGroupBoxE. Visual Basic identifiers are
            ' case-insensitive, so the mixed upper and lower case in the list names from here on
            ' changes nothing.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6fLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try
        Try
            ' The suffix-g file fills SenderGroupBoxF. The lines are added in file order, so the
            ' list order matches the file top to bottom.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6gLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try
        Try
            ' The suffix-h file fills SenderGroupBoxG. With skipBlankLines True, a file made only
            ' of blank lines adds nothing, and its count label stays at the previous total.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6hLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try
        Try
            ' The suffix-i file fills SenderGroupBoxH. Apart from the trimming, the text is added
            ' unchanged.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6iLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try
        Try
            ' The suffix-j file fills SenderGroupBoxi. Because the Catch sits outside the read
            ' loop, an error midway through the file skips that file's remaining lines.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6jLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try
        Try
            ' The suffix-k file fills SenderGroupBoxj.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6kLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try
        Try
            ' The suffix-l file fills SenderGroupBoxk.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6lLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try
        Try
            ' The suffix-m file fills SenderGroupBoxl.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6mLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try
        Try
            ' The suffix-n file fills SenderGroupBoxm.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6nLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try
        Try
            ' The suffix-o file fills SenderGroupBoxn.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6oLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try
        Try
            ' The suffix-p file fills SenderGroupBoxo.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6pLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try
        Try
            ' The suffix-q file fills SenderGroupBoxp.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6qLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try
        Try
            ' The suffix-r file fills SenderGroupBoxq.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6rLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try
        Try
            ' The suffix-s file fills SenderGroupBoxr.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6sLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try
        Try
            ' The suffix-t file fills SenderGroupBoxs, the last of the twenty lists.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/1/browse/CATEGORIES/CATB6/CATB6tLINKS.txt")
            Using webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As Stream = webResponse.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This is the last fallback. Past this point every list has been attempted once. Each
            ' now ends with its downloaded lines, its fallback entry, or both when a read failed
            ' partway.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try


        ' TransferGroupBox on the Scan form is not filled by this method, so this label shows
        ' whatever count that list already had. Items.Count is an Integer assigned to a String
        ' property and converted implicitly, so 7 becomes "7".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The counts are read only after all downloads finish, so each label shows the list's
        ' total at this moment. That total includes items from earlier calls and any fallback
        ' entry. For example, a list that held 3 items and then received 5 lines shows "8".
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' The pairing of labels to lists is set only by these assignments. A label's letter
        ' matches its list's letter, not the suffix of the file that filled the list.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Here an upper-case list name is paired with a lower-case label name. Because names are
        ' case-insensitive, this is the same E that the suffix-f block filled.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        ' The j label shows the count of the list filled from the suffix-k file.
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        ' The o label shows the count of the list filled from the suffix-p file.
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' The last assignment pairs the s label with SenderGroupBoxs, which the suffix-t file
        ' filled. A new list must be given both its own download block and a line here, or its
        ' label will never update.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
End Class

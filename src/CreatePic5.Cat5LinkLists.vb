' Downloads twenty line-based text files over HTTPS and fills a set of list controls on
' PlayerControl with their lines, one list per file. It then writes each list's item count into a
' matching label. The single method runs twenty identical blocks in a fixed order. Each block
' requests one fixed address, reads the body line by line, trims each line and appends it,
' optionally dropping blank ones. A failure in any block is caught inside that block, which then
' appends one fallback entry, and the next block still runs. Option Compare Text makes = and <>
' string comparisons in this file case-insensitive; the only such comparison here is the
' blank-line test.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits Form

#Region "CAT5LINKS"
    ''' <summary>
    ''' Fills PlayerControl.SenderListBox and nineteen SenderGroupBox lists from twenty remote text
    ''' files, blocking the calling thread until each request completes in turn. Items are appended
    ''' and never cleared here, so a second call leaves each list with two copies of its lines (and
    ''' of any fallback entry), and the labels show the doubled counts. It adds items to WinForms
    ''' controls and sets label text, so it has to run on the thread that owns PlayerControl and
    ''' Scan.
    ''' </summary>
    Public Sub ReturnTextFromURLCat5(ByVal url As String,
                                 Optional ByVal skipBlankLines As Boolean = False)
        ' Each download sits in its own Try, so a failure in one file affects only its own list;
        ' the following blocks still run and the label updates at the end are still reached.
        Try
            ' WebRequest.Create picks the request type from the scheme, so this https address
            ' yields an HTTP request; CAT5LINKS.txt is the only file that feeds SenderListBox.
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5LINKS.txt")

            ' GetResponse sends the request synchronously and throws a WebException for connection
            ' failures and for non-success status codes such as 404, which the Catch below turns
            ' into the fallback entry. The DirectCast holds because an HTTP request returns an
            ' HttpWebResponse.
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    ' The three nested Using blocks dispose reader, stream and response in reverse
                    ' order even when an exception leaves the loop, which closes the response and
                    ' frees its connection before the next block contacts the same host.
                    ' StreamReader decodes as UTF-8 unless the body starts with a byte order mark
                    ' for another encoding.
                    Using reader As New StreamReader(stream)

                        ' EndOfStream is True only at the end of the stream, so ReadLine below never
                        ' returns Nothing inside the loop. An empty file adds no items and no
                        ' fallback, and its label shows 0.
                        While Not reader.EndOfStream

                            ' Trim removes leading and trailing white space, so a line read as "
                            ' item one  " is stored as "item one", and a line of only spaces
                            ' becomes an empty string, which then counts as blank below.
                            Dim line As String = reader.ReadLine().Trim()

                            ' With skipBlankLines True, a body of three lines "a", "", "b" adds
                            ' two items; with the default False it adds three, the middle one
                            ' empty, and the count label later shows 3.
                            If skipBlankLines = True Then

                                If line <> "" Then

                                    PlayerControl.SenderListBox.Items.Add(line)

                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(line)

                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' The fallback is appended after whatever lines were already added before the failure,
            ' so a connection dropped after two lines leaves those two lines plus this entry, and
            ' the label reads 3. Any exception type is caught here, including one thrown by
            ' Items.Add itself.
            PlayerControl.SenderListBox.Items.Add("portal.example")
        End Try


        ' From here on the file letter runs one step ahead of the list letter: CAT5b feeds
        ' SenderGroupBoxA, CAT5c feeds SenderGroupBoxb, and so on up to CAT5t feeding
        ' SenderGroupBoxs. Changing either name in one block means checking both the address and
        ' the target list of that block.
        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5bLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            ' Same fallback rule as the first block, but it lands in SenderGroupBoxA, and any
            ' lines read before the failure stay in place ahead of it.
            PlayerControl.SenderGroupBoxA.Items.Add("portal.example")
        End Try


        Try
            ' CAT5cLINKS.txt goes to SenderGroupBoxb; VB identifiers ignore case, so the mixed
            ' lower- and upper-case suffixes on these list names resolve to their controls however
            ' they are capitalised here.
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5cLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxb.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5dLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        ' EndOfStream may wait for more data from the network when the reader's
                        ' buffer is empty, so a stalled transfer holds this thread inside the loop
                        ' until data arrives or the connection fails.
                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxc.Items.Add("portal.example")
        End Try


        Try
            ' CAT5e feeds SenderGroupBoxd, whose count later goes to PiclistboxLbQtyd.
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5eLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxd.Items.Add("portal.example")
        End Try


        Try
            ' CAT5f feeds SenderGroupBoxE; its count is shown by PiclistboxLbQtye further down.
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5fLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxE.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5gLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxF.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5hLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxG.Items.Add("portal.example")
        End Try


        Try
            ' CAT5i feeds SenderGroupBoxH, whose count lands in PiclistboxLbQtyh.
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5iLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxH.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5jLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxi.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5kLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxj.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5lLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxk.Items.Add("portal.example")
        End Try


        Try
            ' A slow or unreachable host here delays every later block, because each request waits
            ' for its own response or its timeout, which for HttpWebRequest defaults to 100
            ' seconds, before the next one begins.
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5mLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxl.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5nLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxm.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5oLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxn.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5pLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

                            If skipBlankLines = True Then

                                ' Blank lines are filtered one line at a time, so with
                                ' skipBlankLines True, whitespace-only lines in the middle of the
                                ' file are dropped as well as trailing ones.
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
            PlayerControl.SenderGroupBoxo.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5qLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxp.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5rLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            ' Trim does not touch white space inside a line, so "a  b" keeps its
                            ' two inner spaces and is added as-is.
                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxq.Items.Add("portal.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5sLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            PlayerControl.SenderGroupBoxr.Items.Add("portal.example")
        End Try


        Try
            ' CAT5t is the last file and feeds SenderGroupBoxs, the last list whose count is
            ' written below.
            Dim request As WebRequest = WebRequest.Create("https://content.example/catalog/CATEGORIES/CAT5/CAT5tLINKS.txt")

            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim line As String = reader.ReadLine().Trim()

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
            ' This last fallback is still followed by the label updates, which run whatever
            ' happened in the twenty blocks above.
            PlayerControl.SenderGroupBoxs.Items.Add("portal.example")
        End Try

        ' This label reflects Scan.TransferGroupBox, which no block in this method fills, so it
        ' shows whatever that list holds at the time of the call.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' Items.Count is an Integer and Text is a String; the assignment relies on VB's implicit
        ' conversion, so a count of 12 is shown as "12". These assignments are outside any Try, so
        ' an exception here reaches the caller.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' Counts include fallback entries and any empty items kept when skipBlankLines is False,
        ' so a list whose download failed before any line was read shows 1, not 0.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count

        ' The label letters follow the list letters, not the file letters: PiclistboxLbQtyg reads
        ' SenderGroupBoxG, which was filled from CAT5hLINKS.txt.
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count

        ' Labels n through s pair with lists n through s, the last six filled from CAT5o through
        ' CAT5t.
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub
#End Region

End Class

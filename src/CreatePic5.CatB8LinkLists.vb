' Downloads twenty line-based text lists from fixed HTTPS addresses, loads each one into its own
' list control on PlayerControl, and then writes each of those lists' item counts into a matching
' label. The single method runs the downloads one after another, blocking the calling thread until
' each response has been read or has failed. Every download sits in its own Try, so a failure only
' affects its own list, which gets one fallback entry instead of the file's lines. Items are only
' appended and never cleared here, so the lists and the counts add to whatever the controls
' already held. Option Compare Text makes string comparisons in this file case-insensitive, which
' changes nothing for the blank-line tests below.
Option Compare Text
Imports System.Net
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills twenty PlayerControl lists in a fixed order: the first file goes to SenderListBox, and
    ''' the next nineteen go to SenderGroupBoxA through SenderGroupBoxs. Then it refreshes the count
    ''' labels. The per-file routine is the same each time: request, read line by line, trim,
    ''' optionally drop blank lines, and append. The item count shown for each list is read only
    ''' after all twenty blocks have finished, so it includes every line and fallback entry added
    ''' during this call, plus any items the list held before.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB8(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' This Try wraps only the first download, so an exception here is handled by its own Catch
        ' and the second block still runs.
        Try
            ' Create only builds the request. No network traffic happens until GetResponse, which
            ' blocks until the server answers or the request fails.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8LINKS.txt")
            ' GetResponse raises a WebException for error statuses such as 404, and for connection
            ' failures, so those cases jump to the Catch. The nested Using blocks dispose the
            ' reader, then the stream, then the response, even when reading throws partway
            ' through.
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    ' A StreamReader built this way reads UTF-8 by default and switches encoding
                    ' if the file starts with a byte order mark.
                    Using plReader As StreamReader = New StreamReader(plStream)

                        ' EndOfStream is True once nothing more can be read, which ends the loop.
                        ' An empty file adds nothing and is not treated as a failure, so its list
                        ' stays empty with no default entry and its label later shows 0.
                        While (Not plReader.EndOfStream)
                            ' ReadLine drops the line terminator, and Trim removes leading and
                            ' trailing whitespace. A line that holds only spaces therefore becomes
                            ' blank and counts as blank for skipBlankLines. ReadLine cannot return
                            ' Nothing here because EndOfStream was False just before the call.
                            Dim sLine As String = plReader.ReadLine().Trim()
                            ' Worked example: for a file with the lines "a", "   " and " b ",
                            ' passing True adds "a" and "b" and the label later shows 2. With the
                            ' default False, it adds "a", an empty entry and "b", and the label
                            ' shows 3.
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderListBox.Items.Add(sLine)
                            Else
                                ' With skipBlankLines False, every line is kept, including blank
                                ' ones. So the list holds exactly as many entries as the file has
                                ' lines, and blank lines appear as empty, selectable items.
                                PlayerControl.SenderListBox.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception lands here, including one in the middle of reading. Lines added before
            ' the failure stay in the list and this entry is appended after them. For example, a
            ' stream that drops after two lines leaves three items, and the label shows 3.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try
        'SECOND DROPLIST BOX
        Try
            ' The second file, with suffix b, fills SenderGroupBoxA. From here on, each file
            ' letter is one ahead of the control letter, up to file t filling SenderGroupBoxs.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8bLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            ' Same trimming as the first block, so a whitespace-only line is
                            ' treated as blank when skipBlankLines is True.
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxA.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback is added only to SenderGroupBoxA, so the other nineteen lists are
            ' unaffected by this failure.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try
        '3rd DROPLIST BOX
        Try
            ' File suffix c fills SenderGroupBoxb. Its count later goes to PiclistboxLbQtyb.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8cLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxb.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Because the fallback is a single fixed entry, a failed download shows a count of 1
            ' here when the list started empty.
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try

        '4th DROPLIST BOX
        Try
            ' File suffix d fills SenderGroupBoxc. This request starts only after the previous one
            ' has been fully read or has failed, since every block runs synchronously.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8dLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxc.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' After a failure the list still ends up non-empty, so an empty list here means the
            ' file was read and had no lines that were kept.
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try
        '5th DROPLIST BOX
        Try
            ' File suffix e fills SenderGroupBoxd.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8eLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxd.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Fallback for SenderGroupBoxd only. Any lines already read from this file stay in
            ' front of it.
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try
        '6th DROPLIST BOX
        Try
            ' File suffix f fills SenderGroupBoxE, whose count later goes to PiclistboxLbQtye.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8fLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxE.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A WebException from an error status and an IOException from a broken read both
            ' arrive here and are handled the same way.
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try
        '7th DROPLIST BOX
        Try
            ' File suffix g fills SenderGroupBoxF.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8gLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxF.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try
        '8th DROPLIST BOX
        Try
            ' File suffix h fills SenderGroupBoxG.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8hLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxG.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try
        '9th DROPLIST BOX
        Try
            ' File suffix i fills SenderGroupBoxH.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8iLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxH.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try
        '10th DROPLIST BOX
        Try
            ' File suffix j fills SenderGroupBoxi. Visual Basic identifiers ignore case, so the
            ' mixed capitals in these control names refer to the controls regardless of spelling.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8jLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxi.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try
        '11th DROPLIST BOX
        Try
            ' File suffix k fills SenderGroupBoxj.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8kLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxj.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try
        '12th DROPLIST BOX
        Try
            ' File suffix l fills SenderGroupBoxk.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8lLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxk.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try
        '13th DROPLIST BOX
        Try
            ' File suffix m fills SenderGroupBoxl.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8mLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxl.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try
        '14th DROPLIST BOX
        Try
            ' File suffix n fills SenderGroupBoxm.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8nLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxm.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try
        '15th DROPLIST BOX
        Try
            ' File suffix o fills SenderGroupBoxn.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8oLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxn.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try
        '16th DROPLIST BOX
        Try
            ' File suffix p fills SenderGroupBoxo.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8pLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxo.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try
        '17th DROPLIST BOX
        Try
            ' File suffix q fills SenderGroupBoxp.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8qLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxp.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try
        '18th DROPLIST BOX
        Try
            ' File suffix r fills SenderGroupBoxq.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8rLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxq.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try
        '19th DROPLIST BOX
        Try
            ' File suffix s fills SenderGroupBoxr.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8sLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxr.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try
        '20th DROPLIST BOX
        Try
            ' The last download: file suffix t fills SenderGroupBoxs. The count labels below are
            ' written only after this block completes, so they reflect all twenty lists together.
            Dim plReq As WebRequest = System.Net.WebRequest.Create("https://catalog.example/CATEGORIES/CATB8/CATB8tLINKS.txt")
            Using plResp As HttpWebResponse = DirectCast(plReq.GetResponse(), HttpWebResponse)
                Using plStream As Stream = plResp.GetResponseStream()
                    Using plReader As StreamReader = New StreamReader(plStream)

                        While (Not plReader.EndOfStream)
                            Dim sLine As String = plReader.ReadLine().Trim()
                            If skipBlankLines Then
                                If sLine <> "" Then PlayerControl.SenderGroupBoxs.Items.Add(sLine)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(sLine)
                            End If
                        End While
                    End Using

                End Using
            End Using
        Catch ex As Exception
            ' The Catch for the final list, after which control always reaches the label updates,
            ' whether or not any download succeeded.
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try


        ' This method never adds items to TransferGroupBox. This line only refreshes its label
        ' with the current count, so the label stays in step with items added elsewhere.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' Items.Count is an Integer that is converted to its decimal text when assigned to Text.
        ' Because nothing clears the lists, a second call to this method adds the same lines
        ' again, and the counts roughly double.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' The label suffixes match the control suffixes, not the file suffixes: PiclistboxLbQtyA
        ' shows the count for SenderGroupBoxA, which was filled from the file with suffix b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye is paired with SenderGroupBoxE. The differing capitals do not matter,
        ' because Visual Basic identifiers ignore case.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        ' PiclistboxLbQtyi shows the count for SenderGroupBoxi, filled from the file with suffix
        ' j.
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        ' PiclistboxLbQtyn pairs with SenderGroupBoxn, filled from the file with suffix o.
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' The last label pairs with SenderGroupBoxs, filled from the file with suffix t. A list
        ' whose download failed and which started empty shows 1 here, from its fallback entry.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

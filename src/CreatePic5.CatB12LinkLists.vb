Option Compare Text
Imports System.Net
Imports System.IO
Imports System.Media
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills twenty list boxes from twenty links files for this category, then writes each box's
    ''' item count into its matching label. Each file is loaded in its own Try block, so a failure
    ''' in one file does not stop the files after it. Nothing here clears a box first. New lines are
    ''' added after whatever the box already holds, so calling this again adds the same entries a
    ''' second time. The twenty requests run one after another on the calling thread, and each
    ''' GetResponse waits for its reply before the next request starts.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB12(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            ' The file letter runs one step ahead of the box it fills. The file with no letter
            ' goes to SenderListBox, "b" goes to SenderGroupBoxA, "c" to SenderGroupBoxb, and so
            ' on up to "t" for SenderGroupBoxs. Keep this offset if a file or box is added or
            ' renamed.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12LINKS.txt")
            ' An HTTP error status such as 404, a timeout, or a failed name lookup makes
            ' GetResponse throw a WebException. That exception goes to the Catch below, and the
            ' box gets the fallback entry instead of links.
            Using response As HttpWebResponse = request.GetResponse()
                ' Only the body is read, and the content type is not checked. Any reply that
                ' succeeds is read line by line into the box.
                Using dataStream As Stream = response.GetResponseStream()
                    ' StreamReader reads UTF-8 unless the reply starts with a byte order mark for
                    ' another encoding. The nested Using blocks close the reader, the stream and
                    ' the response even when reading throws partway.
                    Using reader As New StreamReader(dataStream)
                        ' EndOfStream is True once there is nothing more to read. An empty reply
                        ' therefore adds nothing and gets no fallback entry either, and its count
                        ' shows 0.
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                ' The line was trimmed first, so a line of only spaces or tabs
                                ' counts as blank and is dropped here. With skipBlankLines True, a
                                ' file with the lines "a", "", "  " and "b" adds two items.
                                If Not line = "" Then
                                    ' Items.Add keeps duplicates, so a link listed twice in the
                                    ' file appears twice in the box and counts twice.
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If

                            Else
                                ' When blank lines are not skipped, blank and whitespace-only
                                ' lines are added as empty strings and are counted in the quantity
                                ' labels. The same four-line file adds four items here.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            ' Any exception lands here, including one raised partway through reading. Lines
            ' already added stay in the box, and this single fallback entry is added after them. A
            ' box whose file failed therefore shows a count of at least 1.
            PlayerControl.SenderListBox.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            ' This block follows the same steps as the one above. Only the file letter and the
            ' target box change.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12bLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            ' Because this block catches its own failure, a failed "b" file does not stop the "c"
            ' to "t" files that follow.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            ' File "c" fills SenderGroupBoxb, keeping the one-letter offset.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12cLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12dLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            ' File "e" fills SenderGroupBoxd. From here the box names switch to capitals for E to
            ' H, which makes no difference because VB names ignore case.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12eLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12fLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12gLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12hLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            ' File "i" fills SenderGroupBoxH. After this the box names return to lower case at i.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12iLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12jLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12kLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12lLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12mLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12nLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12oLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12pLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12qLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12rLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12sLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")

        End Try
        ' LOAD CURRENT SET TO BROWSE
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12tLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        Do While Not reader.EndOfStream
                            ' Get an entire line
                            Dim line As String = reader.ReadLine()
                            ' Trim the line of whitespace
                            line = line.Trim()

                            ' If the line has text, add it to the listbox
                            If skipBlankLines Then
                                If Not line = "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using

            ' If we have an exception, we will add a line to the listbox
        Catch ex As Exception
            ' Whether this last load works or fails, the method goes on to the count labels below.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")

        End Try


        ' LOAD CURRENT SET TO BROWSE

        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The counts are read only after all twenty loads finish. Each label shows the box's final
        ' total, which includes items that were already there and any fallback entry. The Integer
        ' count is turned into label text by implicit conversion, so 12 items show as "12".
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count ' CURRENT SET 2
        ' VB names ignore case, so PiclistboxLbQtye and SenderGroupBoxE match by letter alone.
        ' Each label shares the letter of the box it counts, not the letter of the file that
        ' filled that box.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count ' CURRENT SET 2
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count ' CURRENT SET 2
    End Sub

End Class

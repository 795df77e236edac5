' Downloads twenty fixed text files over HTTPS, one after another, and loads each file's lines
' into its own list control on the PlayerControl form. It then writes each list's item count into
' a matching label. Every download sits in its own Try block, so a failed request or read puts one
' placeholder item into that list and the method moves on to the next file. The first file fills
' SenderListBox, and the next nineteen fill SenderGroupBoxA through SenderGroupBoxs, with each
' file's letter one ahead of its control's letter. The skipBlankLines flag applies to all twenty
' loops, and the count labels are written only after the last download.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs synchronously: each GetResponse call blocks until its file has been fully read or has
    ''' failed, so the caller waits for all twenty requests in turn and the total time is their sum.
    ''' No list is cleared first, so calling the method again appends a second copy of every line
    ''' after the first set. For example, a list that got 5 lines on the first call holds 10 after
    ''' the second, and its label then shows 10.
    ''' </summary>
    Sub ReturnTextFromURLCATL15(ByVal url As String, Optional skipBlankLines As Boolean = False)

        ' Each of the twenty Try blocks follows the same pattern: create the request, get the
        ' response, read it line by line into one list, and on any exception add the placeholder
        ' item. Because each block catches its own exceptions, a failure here never skips the
        ' later files.
        Try
            ' WebRequest.Create chooses the HTTP handler from the https scheme. Creating the
            ' request does not contact the server; that happens only at GetResponse below.
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATLINKS15.txt")
            ' GetResponse throws a WebException for connection failures and for non-success status
            ' codes such as 404, and the Catch turns that into the placeholder item. The nested
            ' Using blocks dispose the reader, stream and response in reverse order, also when an
            ' exception leaves the block early.
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    ' The StreamReader reads UTF-8 by default and switches encoding if the file
                    ' starts with a byte order mark.
                    Using reader As New StreamReader(stream)
                        ' EndOfStream is True once no more characters can be read, which ends the
                        ' loop. An empty file therefore adds no items and throws nothing, so its
                        ' list gets no fallback entry and its label shows 0.
                        Do While Not reader.EndOfStream
                            ' ReadLine splits on CR, LF or CRLF and drops the line break. Trim
                            ' then removes leading and trailing white space, so a line such as "
                            ' abc  " is stored as "abc", and a line of only spaces or tabs becomes
                            ' an empty string.
                            Dim line As String = reader.ReadLine().Trim()
                            ' With skipBlankLines True, empty and white-space-only lines are left
                            ' out; with the default False every line is added, blanks included.
                            ' Example: a file of "a", "   ", "b" gives two items and a count of 2
                            ' when True. When False it gives three items, with an empty middle
                            ' entry, and a count of 3.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' Under the default, blank lines become empty-string items, and
                                ' they still count toward the label total written at the end.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch x As Exception
            ' Any exception from the request, the response or the reading lands here. If reading
            ' failed partway, the lines already added stay in the list and the placeholder is
            ' appended after them, so the list can hold partial data plus one placeholder.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try
        ' From here the blocks differ only in the file name and the target control, which pair by
        ' a shifted letter: file b goes to SenderGroupBoxA, c to SenderGroupBoxb, and so on up to
        ' t and SenderGroupBoxs.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15bLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            ' Every block uses the same placeholder text, so a failure shows as one identical
            ' entry in whichever list it hit. That list's label then reads 1, unless some lines
            ' were added before the failure.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15cLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15dLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15eLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15fLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' Visual Basic identifiers are not case-sensitive, so
                                    ' SenderGroupBoxE here and the lower-case PiclistboxLbQtye
                                    ' label below are matched by letter alone. The mixed capitals
                                    ' across the blocks do not name different controls from their
                                    ' lower-case spellings.
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch x As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15gLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15hLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15iLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try
        Try
            ' File j fills SenderGroupBoxi, continuing the one-letter shift. A file that is
            ' missing on the server affects only its own list, since its error is caught in this
            ' block alone.
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15jLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15kLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15lLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15mLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15nLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15oLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15pLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15qLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15rLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15sLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try
        Try
            ' This is the last of the twenty downloads: file t fills SenderGroupBoxs. Once this
            ' block ends, whether it completes or catches, the labels below are written.
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15tLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
        Catch x As Exception
            ' A failure in this last block still adds its placeholder before the counts are taken,
            ' so the label for SenderGroupBoxs reads 1 rather than 0.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try
        ' This label counts Scan.TransferGroupBox, which this method does not fill, so it shows
        ' whatever that list held when the method ran. Count is an Integer and Text is a String,
        ' so the assignment relies on Visual Basic's implicit conversion, giving text such as
        ' "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' This label counts the list filled from CATLINKS15.txt. Example: a file of 7 lines, 2 of
        ' them blank, read with skipBlankLines True makes it show 5; read with False it shows 7.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' The remaining labels pair with the lists above, and the label letter matches the control
        ' letter rather than the file letter. So PiclistboxLbQtyA counts SenderGroupBoxA, which
        ' was filled from file b.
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
        ' Each label holds a one-time snapshot of its list's count. Later changes to a list do not
        ' update its label until these assignments run again.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
End Class

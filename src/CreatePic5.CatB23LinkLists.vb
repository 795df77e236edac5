' Downloads twenty text lists, one per web address, and appends each list's lines to its own list
' control on PlayerControl, then writes every list's item count into a matching label. One public
' Sub runs twenty Try blocks in a fixed order. Each block opens a response, reads it line by line
' and adds the trimmed lines. If a block fails, it adds a single placeholder item to its list and
' the next block still runs. Nothing is cleared first, so calling the Sub again appends to what
' the lists already hold, and the count labels, set only after all twenty fetches, include
' placeholders and earlier items. Option Compare Text makes string comparisons in this file ignore
' case; the one comparison here is against the empty string, where that changes nothing.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits Form

#Region "Public and other Subs"
    ''' <summary>
    ''' Runs synchronously: each GetResponse blocks until its download ends or fails, so the twenty
    ''' requests run one after another and the caller waits for all of them. Because it adds items
    ''' and sets label text directly, it has to run on the thread that owns the PlayerControl and
    ''' Scan controls. skipBlankLines only decides whether lines that are empty after trimming get
    ''' added; every other line is added either way.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB23(ByVal url As String, _
                     Optional ByVal skipBlankLines As Boolean = False)

        ' First block, feeding SenderListBox. Any exception from creating the request, getting the
        ' response or reading the stream lands in the Catch below, so one failing download does
        ' not stop the nineteen blocks after it.
        Try
            ' WebRequest.Create on an https address returns an HTTP request, which is why the
            ' response can be cast to HttpWebResponse on the next line.
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23LINKS.txt")
            ' GetResponse throws a WebException both for a failed connection and for error status
            ' codes such as 404, so a missing list file ends in the Catch rather than in an empty
            ' read.
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                ' The nested Using blocks dispose the reader, then the stream, then the response,
                ' also when an exception leaves them early, so this connection is released before
                ' the next block opens its own.
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' Built from the stream alone, the reader decodes as UTF-8 unless the data
                    ' starts with a byte order mark naming another encoding, whatever charset the
                    ' server reports.
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        ' EndOfStream is True only at the end of the stream, so a last line without
                        ' a trailing newline is still read. An empty file adds nothing and reaches
                        ' no Catch, so that list keeps whatever it held before.
                        While Not reader.EndOfStream
                            ' ReadLine drops the line break and Trim removes surrounding
                            ' whitespace, so "  alpha  " becomes "alpha"; a line of only spaces
                            ' becomes the empty string, which the test below treats the same as a
                            ' truly empty line.
                            Dim line As String = reader.ReadLine.Trim
                            ' Worked example: a file with the lines "alpha", "   " and "beta "
                            ' adds two items, "alpha" and "beta", when skipBlankLines is True. It
                            ' adds three items, "alpha", "" and "beta", when it is False, and the
                            ' count label later shows 2 or 3 to match.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' With skipBlankLines False, blank lines are kept as empty items,
                                ' so item positions in the list follow line positions in the
                                ' downloaded file.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The placeholder is appended, not substituted. If reading fails after some lines were
            ' added, those lines stay and the placeholder follows them, and items from earlier
            ' calls stay too; a failed download therefore still leaves the list with at least this
            ' one item.
            PlayerControl.SenderListBox.Items.Add("startpage.example")
        End Try
        ' Second block, same shape as the first: the file whose name ends in "bLINKS" feeds
        ' SenderGroupBoxA. From here on each file's suffix letter runs one ahead of its target
        ' control's letter, so "c" feeds SenderGroupBoxb, "d" feeds SenderGroupBoxc, and so on up
        ' to "t" feeding SenderGroupBoxs.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23bLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        ' This loop, like the nineteen others, adds items one by one as they are
                        ' read, so the list already shows the first lines while later ones are
                        ' still arriving.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            ' Same fallback as the first block, applied only to SenderGroupBoxA; the other lists
            ' are unaffected by a failure here.
            PlayerControl.SenderGroupBoxA.Items.Add("startpage.example")
        End Try
        ' Third block: the "cLINKS" file feeds SenderGroupBoxb. It starts only after the second
        ' block has finished or failed, because every block waits for its response before the next
        ' one begins.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23cLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("startpage.example")
        End Try
        ' Fourth block: the "dLINKS" file feeds SenderGroupBoxc; its Request, response, stream and
        ' reader are new local objects, and none of them is shared with other blocks.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23dLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("startpage.example")
        End Try
        ' Fifth block: the "eLINKS" file feeds SenderGroupBoxd, whose count later goes into
        ' PiclistboxLbQtyd.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23eLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("startpage.example")
        End Try
        ' Sixth block: the "fLINKS" file feeds SenderGroupBoxE. An empty file adds nothing here,
        ' so the list keeps only what it held before, as the note in the first block describes.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23fLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("startpage.example")
        End Try
        ' Seventh block: the "gLINKS" file feeds SenderGroupBoxF.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23gLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("startpage.example")
        End Try
        ' Eighth block: the "hLINKS" file feeds SenderGroupBoxG.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23hLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("startpage.example")
        End Try
        ' Ninth block: the "iLINKS" file feeds SenderGroupBoxH; the file letter and the list
        ' letter differ here as in every block from the second on.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23iLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("startpage.example")
        End Try
        ' Tenth block: the "jLINKS" file feeds SenderGroupBoxi, so a change to one list's source
        ' means editing both the address and the control name inside the same block.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23jLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("startpage.example")
        End Try
        ' Eleventh block: the "kLINKS" file feeds SenderGroupBoxj.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23kLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("startpage.example")
        End Try
        ' Twelfth block: the "lLINKS" file feeds SenderGroupBoxk.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23lLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("startpage.example")
        End Try
        ' Thirteenth block: the "mLINKS" file feeds SenderGroupBoxl.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23mLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("startpage.example")
        End Try
        ' Fourteenth block: the "nLINKS" file feeds SenderGroupBoxm.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23nLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("startpage.example")
        End Try
        ' Fifteenth block: the "oLINKS" file feeds SenderGroupBoxn.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23oLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("startpage.example")
        End Try
        ' Sixteenth block: the "pLINKS" file feeds SenderGroupBoxo.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23pLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("startpage.example")
        End Try
        ' Seventeenth block: the "qLINKS" file feeds SenderGroupBoxp.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23qLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("startpage.example")
        End Try
        ' Eighteenth block: the "rLINKS" file feeds SenderGroupBoxq.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23rLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("startpage.example")
        End Try
        ' Nineteenth block: the "sLINKS" file feeds SenderGroupBoxr.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23sLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("startpage.example")
        End Try
        ' Twentieth and last block: the "tLINKS" file feeds SenderGroupBoxs. After it, whether it
        ' succeeded or not, control falls through to the label updates below.
        Try
            Dim request As Net.WebRequest = _
                Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23tLINKS.txt")
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = _
                        New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim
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
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("startpage.example")
        End Try

        ' The Sub adds nothing to TransferGroupBox, so this label only reflects the count that
        ' list on Scan already holds when the Sub runs. Each Integer count assigned to a Text
        ' property in these lines is converted to its decimal string, so 3 becomes "3".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Runs only after all twenty blocks, so each count includes placeholders and items from
        ' earlier calls. SenderListBox pairs with the label ending in 1, the list fed by the first
        ' block.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here on each label letter matches its list letter. PiclistboxLbQtyA shows the size
        ' of SenderGroupBoxA, the list filled from the "bLINKS" file.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Visual Basic identifiers ignore case, so the lowercase e in this label name and the
        ' uppercase E in SenderGroupBoxE are only spelling; the pairing is by letter.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        ' PiclistboxLbQtyi counts SenderGroupBoxi, which holds the lines of the "jLINKS" file.
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        ' A list whose download failed on its first call shows 1 here, the placeholder alone;
        ' after a second failed call it shows 2.
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' The last label counts SenderGroupBoxs, filled by the twentieth block. For example, if
        ' the "tLINKS" file has five lines and one of them is blank, the label shows 4 with
        ' skipBlankLines True and 5 with it False, plus any items the list held before.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

#End Region

End Class

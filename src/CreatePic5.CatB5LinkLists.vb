' Fills list boxes on the PlayerControl form with lines of text downloaded from plain-text files
' on a web server, then writes each list's item count into a matching label.
' ReturnTextFromURLCatB5 runs one Try block per list, in a fixed order. Each block opens a fixed
' address, reads the response line by line, trims each line and appends it to its own list,
' optionally dropping lines that are empty after trimming. If one block fails, it adds a single
' placeholder entry to its own list and control moves on to the next block, so one unreachable
' file does not stop the rest. The count labels are set only after every block has run, so their
' numbers include placeholder entries and any lines added before a read failed.
Option Compare Text

Imports System
Imports System.IO
Imports System.Net
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends to the lists and never clears them, so calling this again without emptying the lists
    ''' first keeps the earlier entries and adds every line again after them. The requests run
    ''' synchronously, one after another, on the calling thread, so a caller on the UI thread waits
    ''' until every download has finished or failed. With skipBlankLines left at its default of
    ''' False, empty lines become empty items.
    ''' </summary>
    Sub ReturnTextFromURLCatB5(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)


        ' Each Try block is self-contained. Its variables are scoped to the block, which lets the
        ' next block reuse the same names, and its Catch touches only the list that this block
        ' fills.
        Try
            ' The unsuffixed file goes to SenderListBox. The later files carry a letter suffix
            ' that runs one letter ahead of the list they fill, for example CATB5bLINKS.txt goes
            ' to SenderGroupBoxA and CATB5tLINKS.txt goes to SenderGroupBoxs.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5LINKS.txt")
            ' GetResponse throws a WebException when the host cannot be reached or the server
            ' answers with an error status such as 404, and that exception lands in the Catch
            ' below. Assigning its result to an HttpWebResponse without a cast depends on implicit
            ' narrowing conversions being allowed.
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                ' The nested Using blocks dispose the reader, then the stream, then the response,
                ' even when a read throws partway through, so the connection is released before
                ' the Catch runs.
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    ' With no encoding argument, StreamReader decodes as UTF-8 unless the data
                    ' begins with a byte-order mark for another Unicode encoding.
                    Using reader As New IO.StreamReader(stream)
                        ' EndOfStream is True once no characters are left, so ReadLine inside the
                        ' loop always yields a line and Trim is never called on Nothing.
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            ' Trim removes spaces, tabs and other white space, so with
                            ' skipBlankLines True a line holding only spaces is dropped as well.
                            ' For example, the raw lines "a", "   ", "b" give two items, a and b;
                            ' with False they give three, the middle one an empty string.
                            If skipBlankLines Then
                                ' Under Option Compare Text this comparison is text-based rather
                                ' than binary, but against an empty string both give the same
                                ' result: true for any line with at least one character.
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                ' Keeping empty items preserves the file's line positions, so item
                                ' N in the list matches line N of the downloaded file.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception raised inside the Try lands here, including one thrown by Items.Add.
            ' The placeholder is appended after whatever lines were already added, so a list that
            ' failed midway holds a partial download followed by the placeholder. A list whose
            ' request failed outright holds only the placeholder, and its label later shows 1.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try


        '' ASTA
        Try
            ' CATB5bLINKS.txt fills SenderGroupBoxA. This block and every one after it repeat the
            ' first block's read-and-append steps, differing only in the address and the target
            ' list, so a change to the reading logic has to be made in each block.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5bLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        ' ReadLine treats \r\n, \r and \n each as a line end, so files saved with
                        ' Windows or Unix line endings give the same items. A last line without a
                        ' line break is still returned, and a trailing line break adds no extra
                        ' empty item.
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The placeholder goes only into SenderGroupBoxA. SenderListBox keeps whatever the
            ' previous block put into it.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try

        '' BSTA
        Try
            ' CATB5cLINKS.txt fills SenderGroupBoxb. The list names mix upper and lower case
            ' (SenderGroupBoxb here, SenderGroupBoxE later), which does not matter because Visual
            ' Basic identifiers are case-insensitive.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5cLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try

        '' CSTA
        Try
            ' CATB5dLINKS.txt fills SenderGroupBoxc. Because the requests run one after another,
            ' the total wait is the sum of all their times; a server that never answers holds its
            ' block until the HttpWebRequest default timeout of 100 seconds, delaying every block
            ' after it.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5dLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The placeholder text is the same for every list, so the list's content alone does
            ' not show which address failed; only the list it lands in tells the blocks apart.
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try

        'DSTA

        Try
            ' CATB5eLINKS.txt fills SenderGroupBoxd.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5eLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A file that downloads but is empty adds nothing and leaves its label at 0, which
            ' differs from a failed request's 1. A file of only blank lines also gives 0 when
            ' skipBlankLines is True.
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try

        'ESTA

        Try
            ' CATB5fLINKS.txt fills SenderGroupBoxE.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5fLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The caught exception is not examined, so every kind of failure, from name lookup to
            ' a broken stream, gives the same single placeholder.
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try

        'FSTA


        Try
            ' CATB5gLINKS.txt fills SenderGroupBoxF.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5gLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try


        'GSTA


        Try
            ' CATB5hLINKS.txt fills SenderGroupBoxG. Lines are added in file order and nothing
            ' removes repeats, so a line that appears twice in the file appears twice in the list.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5hLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try

        'HSTA


        Try
            ' CATB5iLINKS.txt fills SenderGroupBoxH.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5iLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try

        'ITS

        Try
            ' CATB5jLINKS.txt fills SenderGroupBoxi.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5jLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try

        ' JTS


        Try
            ' CATB5kLINKS.txt fills SenderGroupBoxj.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5kLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try

        ' KTS


        Try
            ' CATB5lLINKS.txt fills SenderGroupBoxk.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5lLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try

        ' LTS

        Try
            ' CATB5mLINKS.txt fills SenderGroupBoxl.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5mLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try
        ' MTS


        Try
            ' CATB5nLINKS.txt fills SenderGroupBoxm.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5nLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try

        ' NTS

        Try
            ' CATB5oLINKS.txt fills SenderGroupBoxn.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5oLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try

        '   OTS
        Try
            ' CATB5pLINKS.txt fills SenderGroupBoxo.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5pLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try

        '   pTS
        Try
            ' CATB5qLINKS.txt fills SenderGroupBoxp.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5qLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try

        '   qTS
        Try
            ' CATB5rLINKS.txt fills SenderGroupBoxq.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5rLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try
        ''''  RTS
        Try
            ' CATB5sLINKS.txt fills SenderGroupBoxr.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5sLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try
        'SA
        Try
            ' CATB5tLINKS.txt fills SenderGroupBoxs in the last download block. Everything after
            ' this block runs whether or not any of the downloads succeeded, since every failure
            ' is caught inside its own block.
            Dim wbrequest As WebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5tLINKS.txt")
            Using wbresponse As HttpWebResponse = wbrequest.GetResponse()
                Using stream As IO.Stream = wbresponse.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            'Gets each line of text, trims any leading and trailing whitespace for evaluation
                            Dim line As String = reader.ReadLine.Trim
                            If skipBlankLines Then
                                If line <> "" Then ' Skips blank lines
                                    PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else ' Does not skip blank lines
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This is the final placeholder write, so by this point every list has received either
            ' its file's lines, a placeholder, or both.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try

        ' No block in this method fills Scan.TransferGroupBox, so this label only shows the count
        ' that list already has. Items.Count is an Integer assigned to Text through implicit
        ' conversion, so 12 items display as "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Each label is set only after all the downloads, so its number includes a placeholder
        ' entry when that list's fetch failed, and any empty items kept when skipBlankLines is
        ' False.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count

        ' The labels carry the same letter as their list (h with SenderGroupBoxH, and so on),
        ' unlike the file suffixes, which run one letter ahead of the list they fill.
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
        ' SenderGroupBoxs pairs with PiclistboxLbQtys, the count label for the list filled from
        ' CATB5tLINKS.txt.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


    End Sub

End Class

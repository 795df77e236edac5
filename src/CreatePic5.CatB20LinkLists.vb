' Fills twenty list controls on PlayerControl from twenty remote text files, one file per list,
' then writes each list's item count into a matching label. Each fetch runs in its own Try block,
' one after another, so a failed download or read affects only its own list, which then gets a
' single fallback entry. Lines are trimmed, blank ones are dropped if the caller asks, and the
' rest are appended in file order. Nothing is cleared first, so every call adds to what the lists
' already hold. The labels are set only after the last fetch, so they show the final totals.
' Option Compare Text makes = and <> on strings in this file compare case-insensitively by the
' system's text rules.
Option Compare Text

Imports System.IO
Imports System.Security.Permissions
Imports Microsoft.Win32

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region ""


    ''' <summary>
    ''' Works only by side effect on PlayerControl's lists and labels and returns nothing. Every
    ''' fetch is synchronous, so the call returns only after all twenty requests have finished or
    ''' failed in turn. With skipBlankLines at its default of False, empty lines become empty list
    ''' items and count toward the labels.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB20(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' Any exception from creating the request, getting the response or reading lines lands in
        ' this block's Catch, so an unreachable file never stops the blocks that follow.
        Try
            ' WebRequest.Create picks the request type from the scheme, and an https address gives
            ' an HTTP request; the HttpWebResponse variable on the next line depends on that.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20LINKS.txt")
            ' GetResponse waits for the server's answer and throws a WebException for error
            ' statuses such as 404, so a missing file goes straight to the Catch. The result is
            ' converted implicitly to HttpWebResponse, and this Using disposes it when the block
            ' ends.
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                ' The nested Usings close the reader first, then the stream, then the response,
                ' even when a read throws partway through.
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    ' With no encoding given, StreamReader decodes as UTF-8 unless the data starts
                    ' with a byte order mark for another encoding.
                    Using sr As New System.IO.StreamReader(myStream)
                        ' EndOfStream is True once the stream is exhausted, so an empty file adds
                        ' nothing and leaves the list empty with no fallback.
                        While Not sr.EndOfStream
                            ' Trim removes leading and trailing white space, so a line of only
                            ' spaces or tabs becomes empty and the check below treats it as blank;
                            ' "  item  " is stored as "item".
                            Dim sLine As String = sr.ReadLine.Trim
                            ' Trace for a file with the lines "a", "   ", "b": with the flag True
                            ' the list gets two items, while with it False it gets three, the
                            ' middle one empty, and its label later shows 3.
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(sLine)
                                End If
                            Else
                                ' Items are never checked for duplicates, so a line that appears
                                ' twice in the file appears twice in the list.
                                PlayerControl.SenderListBox.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Reached on any failure, including one partway through the file: lines already added
            ' stay, and this one fallback entry is appended after them. A list whose fetch fails
            ' before any line is read therefore holds one item, and its label shows 1.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try

        Try
            ' Same pattern as above, this time filling SenderGroupBoxA. From here on, each
            ' requested file name carries a letter one step ahead of the list it fills: b fills A,
            ' c fills b, and so on up to t, which fills s.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20bLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(sLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A failure here touches only SenderGroupBoxA; whatever the first block put into
            ' SenderListBox is left as it was.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try

        Try
            ' Runs whether or not the two earlier blocks succeeded, because each Try ends before
            ' the next begins.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20cLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(sLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20dLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(sLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback goes into SenderGroupBoxc, the list this block was filling, not into
            ' the list named by the file's letter.
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20eLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(sLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try

        Try
            ' The f file fills SenderGroupBoxE; getting the one-letter offset wrong when editing a
            ' block would send a file's lines into its neighbour's list.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20fLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(sLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20gLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(sLine)
                                End If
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

        Try
            ' Nothing is shared between blocks except the skipBlankLines flag, so every list
            ' follows the same blank-line rule in one call.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20hLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(sLine)
                                End If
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

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20iLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    ' The i file fills SenderGroupBoxH, so the offset still holds
                                    ' at this point.
                                    PlayerControl.SenderGroupBoxH.Items.Add(sLine)
                                End If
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

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20jLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(sLine)
                                End If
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

        Try
            ' Each request opens its own connection and is fully disposed before the next starts;
            ' only one response is open at any moment.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20kLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(sLine)
                                End If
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

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20lLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(sLine)
                                End If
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

        Try
            ' The m file fills SenderGroupBoxl, while the l file above filled SenderGroupBoxk;
            ' keep this pairing when adding, removing or reordering blocks.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20mLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(sLine)
                                End If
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

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20nLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(sLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' As in every block, a failure partway through can leave a list holding some real
            ' lines followed by the fallback entry.
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20oLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(sLine)
                                End If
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

        Try
            ' The p file fills SenderGroupBoxo; the blocks run in letter order, so a slow server
            ' here delays every later list.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20pLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(sLine)
                                End If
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

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20qLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(sLine)
                                End If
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

        Try
            ' The r file fills SenderGroupBoxq; the body is the same as every other block apart
            ' from the file name and the target list.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20rLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(sLine)
                                End If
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

        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20sLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(sLine)
                                End If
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

        Try
            ' Last fetch: the t file fills SenderGroupBoxs, the final list filled before the
            ' counts are written.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20tLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using myStream As IO.Stream = myResponse.GetResponseStream
                    Using sr As New System.IO.StreamReader(myStream)
                        While Not sr.EndOfStream
                            Dim sLine As String = sr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If sLine <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(sLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(sLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try


        ' Scan.TransferGroupBox is not filled anywhere in this method; its label is only refreshed
        ' from whatever that list holds now. Assigning the Integer Items.Count to Text converts it
        ' implicitly to its decimal string, so 7 becomes "7".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The counts are read only after all twenty fetches, so they include fallback entries and
        ' any items from earlier calls: a list that held 5 items and received 3 more shows 8.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' Each label takes its count from the list with the same letter, not from the file letter,
        ' so PiclistboxLbQtyA shows the size of SenderGroupBoxA, which was filled from the b file.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Visual Basic names are not case-sensitive, so the lower-case e in the label's name and
        ' the capital E in the list's name carry no meaning; the pairing comes from the letter
        ' alone.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        ' A list whose file had only blank lines shows 0 here when skipBlankLines was True, but
        ' shows the number of lines when it was False.
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' Final label. A list added above needs its own line here as well, or its label keeps
        ' whatever text it had before.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

#End Region

End Class

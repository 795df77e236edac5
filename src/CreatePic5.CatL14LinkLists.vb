' Downloads twenty plain-text link lists over HTTPS, one after another, appends their trimmed
' lines to list controls held by PlayerControl, and then writes each list's item count into a
' matching label. One method runs the same read, trim and filter loop twenty times, each copy
' bound to one file and one target list. The order of the blocks decides the order of the network
' requests, but not which list receives which file. Each block sits in its own Try, so a failed
' download leaves its list with one fixed fallback entry and the remaining downloads still run.
' Option Compare Text makes string comparisons in this file, such as the blank-line test, compare
' as text rather than by binary value.
Option Compare Text

Imports System.IO
Imports System.Net
Imports System.Reflection.Assembly

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The work is synchronous: each GetResponse blocks the caller until the server answers or the
    ''' request fails, so the total time is the sum of all twenty downloads, and a slow file delays
    ''' every later one. Nothing is cleared before items are added, so a second call appends a
    ''' second copy of every list and raises every count label. skipBlankLines applies the same rule
    ''' to all twenty files.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL14(url As String, Optional skipBlankLines As Boolean = False)

        ' Any exception in this Try is caught here, and control then moves on to the next
        ' download. That includes creating the request, GetResponse (which throws a WebException
        ' both for connection failures and for non-success HTTP statuses) and a failure while
        ' reading mid-stream.
        Try
            ' Because the address uses the https scheme, WebRequest.Create returns an HTTP
            ' request, which is why the CType to HttpWebResponse below succeeds. No timeout is
            ' set, so the library default applies separately to each of the twenty requests.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATLINKS14.txt")

            ' The three nested Using blocks dispose the reader, then the stream, then the
            ' response, even when an exception leaves the loop. Each connection is therefore
            ' released before the next request is made.
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    ' Built without an explicit encoding, the StreamReader detects a byte order
                    ' mark and otherwise decodes the body as UTF-8. ReadLine splits on CR, LF or
                    ' CRLF, so files with either line-ending style read the same.
                    Using sr2 As StreamReader = New StreamReader(sr)
                        ' EndOfStream is True once the stream is exhausted, and that ends the
                        ' loop. A file ending in a line break does not yield an extra empty entry,
                        ' because ReadLine consumes the break with the last line.
                        While (Not sr2.EndOfStream)
                            ' Trimming happens before the blank test, so a line holding only
                            ' spaces or tabs counts as blank and is skipped. When skipping is off,
                            ' such a line is added as an empty entry. EndOfStream has already
                            ' confirmed a line remains, so ReadLine does not return Nothing here.
                            Dim s As String = sr2.ReadLine.Trim
                            ' Example: a file holding the lines "a", "   " and "b" adds two items
                            ' when skipBlankLines is True, and three when it is False, with the
                            ' middle one empty after trimming. Duplicate lines are never merged;
                            ' each copy becomes its own item.
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    ' Items.Add appends at the end, so entries keep their file
                                    ' order and follow whatever the list already held.
                                    PlayerControl.SenderListBox.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Lines read before a mid-stream failure stay in the list, and the fallback is
            ' appended after them. For example, two lines read and then a dropped connection leave
            ' three new items. A failure before any line is read leaves exactly one.
            PlayerControl.SenderListBox.Items.Add("samplelinks.example")
        End Try


        ' This block and the eighteen after it repeat the first one, changing only the file and
        ' the target list. The file letters run one ahead of the group box letters: the file whose
        ' name carries b feeds SenderGroupBoxA, and the one carrying t feeds SenderGroupBoxs.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14bLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            ' Trim removes only leading and trailing whitespace, so a line such as
                            ' "x  y" keeps its inner spaces when added.
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback text is identical for every list, so a count of 1 on a label can mean
            ' either a one-line file or a failed download.
            PlayerControl.SenderGroupBoxA.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying c feeds SenderGroupBoxb. The lowercase b in that name is the same
            ' identifier as an uppercase B, since Visual Basic names are not case-sensitive.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14cLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying d feeds SenderGroupBoxc. The request and response variables here
            ' are scoped to this Try block, so reusing the same names in each block does not
            ' clash.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14dLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        ' An empty response body makes EndOfStream True at once. No item is added
                        ' and no exception is raised, so this list gets no fallback entry and its
                        ' label shows 0.
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying e feeds SenderGroupBoxd. A failure here does not touch the lists
            ' already filled above, since each block only adds to its own target.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14eLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying f feeds SenderGroupBoxE. The uppercase letters in this and the
            ' next three target names do not change which control is used.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14fLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("samplelinks.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14gLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            ' A file made only of blank lines adds nothing when skipBlankLines is
                            ' True and raises no exception, so the list stays as it was. When it
                            ' is False, one empty item is added per line.
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("samplelinks.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14hLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying i feeds SenderGroupBoxH. From the next block on, the targets use
            ' lowercase letters again, still one letter behind the file.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14iLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying j feeds SenderGroupBoxi, keeping the one-letter offset that runs
            ' through every block after the first.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14jLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("samplelinks.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14kLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying l feeds SenderGroupBoxk. The requests are never made in parallel,
            ' so this download starts only after the previous response has been disposed.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14lLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("samplelinks.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14mLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying n feeds SenderGroupBoxm. Entries appear only after the whole
            ' method returns control to the caller, since nothing here yields while downloads are
            ' in progress.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14nLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("samplelinks.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14oLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying p feeds SenderGroupBoxo. Its lines are added in the order they
            ' were read, after any items the list already held.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14pLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("samplelinks.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14qLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying r feeds SenderGroupBoxq, following the same rules for blank lines
            ' and fallback as the first list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14rLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("samplelinks.example")
        End Try


        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14sLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("samplelinks.example")
        End Try


        Try
            ' The file carrying t feeds SenderGroupBoxs. This is the last download, after which
            ' the count labels are refreshed.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/links/CATEGORIES/CATL14/CATL14tLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                Using sr As Stream = response.GetResponseStream
                    Using sr2 As StreamReader = New StreamReader(sr)
                        While (Not sr2.EndOfStream)
                            Dim s As String = sr2.ReadLine.Trim
                            If skipBlankLines = True Then
                                If s <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(s)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(s)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("samplelinks.example")
        End Try

        ' Scan.TransferGroupBox is not filled by this method, so its label shows whatever that
        ' list holds when this line runs. The integer count is converted to its decimal string
        ' when assigned to Text.
        Scan.TransferPiclistboxLbQty.Text = (Scan.TransferGroupBox.Items.Count)
        ' Counts are read only after every download has finished. They therefore include fallback
        ' entries, empty entries kept when skipBlankLines is False, and anything the list held
        ' before the call. For example, 4 earlier items plus a 3-line file show 7.
        PlayerControl.PiclistboxLbQty1.Text = (PlayerControl.SenderListBox.Items.Count)
        PlayerControl.PiclistboxLbQtyA.Text = (PlayerControl.SenderGroupBoxA.Items.Count)
        PlayerControl.PiclistboxLbQtyb.Text = (PlayerControl.SenderGroupBoxb.Items.Count)
        PlayerControl.PiclistboxLbQtyc.Text = (PlayerControl.SenderGroupBoxc.Items.Count)
        PlayerControl.PiclistboxLbQtyd.Text = (PlayerControl.SenderGroupBoxd.Items.Count)
        ' The label ending in e pairs with SenderGroupBoxE. The two spellings differ only in case,
        ' which Visual Basic ignores, so the labels follow the box letters rather than the file
        ' letters.
        PlayerControl.PiclistboxLbQtye.Text = (PlayerControl.SenderGroupBoxE.Items.Count)
        PlayerControl.PiclistboxLbQtyf.Text = (PlayerControl.SenderGroupBoxF.Items.Count)
        PlayerControl.PiclistboxLbQtyg.Text = (PlayerControl.SenderGroupBoxG.Items.Count)
        PlayerControl.PiclistboxLbQtyh.Text = (PlayerControl.SenderGroupBoxH.Items.Count)
        PlayerControl.PiclistboxLbQtyi.Text = (PlayerControl.SenderGroupBoxi.Items.Count)
        PlayerControl.PiclistboxLbQtyj.Text = (PlayerControl.SenderGroupBoxj.Items.Count)
        PlayerControl.PiclistboxLbQtyk.Text = (PlayerControl.SenderGroupBoxk.Items.Count)
        PlayerControl.PiclistboxLbQtyl.Text = (PlayerControl.SenderGroupBoxl.Items.Count)
        PlayerControl.PiclistboxLbQtym.Text = (PlayerControl.SenderGroupBoxm.Items.Count)
        PlayerControl.PiclistboxLbQtyn.Text = (PlayerControl.SenderGroupBoxn.Items.Count)
        PlayerControl.PiclistboxLbQtyo.Text = (PlayerControl.SenderGroupBoxo.Items.Count)
        PlayerControl.PiclistboxLbQtyp.Text = (PlayerControl.SenderGroupBoxp.Items.Count)
        PlayerControl.PiclistboxLbQtyq.Text = (PlayerControl.SenderGroupBoxq.Items.Count)
        PlayerControl.PiclistboxLbQtyr.Text = (PlayerControl.SenderGroupBoxr.Items.Count)
        ' The labels are written only at the end, so they keep their previous text for the whole
        ' time the twenty downloads are running.
        PlayerControl.PiclistboxLbQtys.Text = (PlayerControl.SenderGroupBoxs.Items.Count)
    End Sub

End Class

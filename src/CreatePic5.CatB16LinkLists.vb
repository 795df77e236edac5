' Downloads twenty plain-text link lists from one web host, one after another, and loads the lines
' of each list into its own item list on the PlayerControl form. Each download sits in its own Try
' block, so a failure in one list only puts a single fallback entry in that list, and the
' remaining downloads still run. The same skipBlankLines flag governs all twenty reads, and
' entries are appended to whatever the lists already hold. The count labels are written only after
' the last download, so they show the final contents, fallback entries included. Option Compare
' Text makes string comparisons, such as the blank-line test, compare as text rather than by
' binary value.
Option Compare Text

Imports System.IO
Imports System.Net
Imports WMPLib

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the twenty downloads strictly in sequence on the calling thread. Each GetResponse call
    ''' blocks until the server answers or the request fails, so the whole method takes as long as
    ''' all twenty round trips added together. When skipBlankLines is False every line becomes an
    ''' item, empty ones included; when True, lines that are empty after trimming are dropped.
    ''' Nothing clears the lists first, so calling the method twice appends a second copy of each
    ''' list.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB16(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' Any exception lands in the Catch below: creating the request, an error status or a
        ' broken read. Lines already added before the failure stay in the list, so a download cut
        ' off halfway leaves its partial list followed by the fallback entry.
        Try
            ' WebRequest.Create picks the handler from the scheme, so an https address yields an
            ' HTTP request whose response can be cast to HttpWebResponse on the next line.
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16LINKS.txt")
            ' The nested Using blocks dispose the reader, the stream and the response in reverse
            ' order even when an exception escapes, which releases the connection before the next
            ' download starts.
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                ' The response stream can only be read forward once, so each line is added to the
                ' list as soon as it is read rather than collected first.
                Using reader As Stream = response.GetResponseStream()


                    ' The StreamReader built from a bare stream decodes as UTF-8 unless a
                    ' byte-order mark names another encoding.
                    Using sr As New StreamReader(reader)
                        ' EndOfStream is True only at the end of the stream, so the loop reads
                        ' every line, including a blank last line followed by a line break.
                        While Not sr.EndOfStream
                            ' ReadLine returns Nothing only at the end of the stream, which the
                            ' loop condition already rules out, so Trim never runs on a missing
                            ' line. Trim strips leading and trailing white space, so "  abc  "
                            ' becomes "abc" and a line holding only spaces or a tab becomes an
                            ' empty string.
                            Dim line As String = sr.ReadLine().Trim
                            ' For a file with the three lines "a", "   " and "b", True adds two
                            ' items ("a" and "b"), while False adds three, the middle one an empty
                            ' string.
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
            ' The fallback is one fixed text added in place of the list. After a failed download
            ' into a list that started empty, the list holds exactly one item and its count label
            ' later shows 1.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try
        ' The second download fills SenderGroupBoxA. From here on, the letter in each file name
        ' runs one step ahead of the list it fills: file b goes to list A, file c to list b, and
        ' so on up to file t into list s. Keep both in step when adding or moving a list.
        Try
            ' With the default request timeout of 100 seconds, a host that never answers can hold
            ' each block for up to that long before its Catch runs.
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16bLINKS.txt")
            ' An HTTP error status such as 404 makes GetResponse throw a WebException rather than
            ' return, so a missing file goes straight to the Catch and adds only the fallback
            ' entry.
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        ' An empty file ends the loop at once. It adds nothing to the list and
                        ' raises no exception, so no fallback entry appears either, and the count
                        ' label stays at the list's earlier count.
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
                            ' The flag is tested per line rather than once per block, so the same
                            ' rule applies to every line of every file.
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
            ' The Catch swallows the exception, so the caller is never told which download failed;
            ' the fallback entry in this list is the only trace.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try

        ' This block starts regardless of how the earlier ones ended, because any failure above
        ' has already been caught inside its own Try.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16cLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try
        ' File d feeds SenderGroupBoxc, one letter behind, as with every block after the second.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16dLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try
        ' File e feeds SenderGroupBoxd.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16eLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try
        ' File f feeds SenderGroupBoxE. Visual Basic names ignore case, so the upper-case spelling
        ' refers to the same member as SenderGroupBoxe would.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16fLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try
        ' File g feeds SenderGroupBoxF.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16gLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try
        ' File h feeds SenderGroupBoxG.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16hLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try
        ' File i feeds SenderGroupBoxH, the last list spelled with an upper-case letter here; the
        ' lists after it use lower case, which makes no difference to the language.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16iLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try
        ' File j feeds SenderGroupBoxi.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16jLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try
        ' File k feeds SenderGroupBoxj.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16kLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try
        ' File l feeds SenderGroupBoxk.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16lLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try
        ' File m feeds SenderGroupBoxl.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16mLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try
        ' File n feeds SenderGroupBoxm.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16nLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try
        ' File o feeds SenderGroupBoxn.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16oLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try
        ' File p feeds SenderGroupBoxo.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16pLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try
        ' File q feeds SenderGroupBoxp.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16qLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try
        ' File r feeds SenderGroupBoxq.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16rLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try
        ' File s feeds SenderGroupBoxr.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16sLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try
        ' This is the last download: file t feeds SenderGroupBoxs. The count labels below run only
        ' after it finishes or fails.
        Try
            Dim request As System.Net.WebRequest =
            System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16tLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), _
                                                  HttpWebResponse)
                Using reader As Stream = response.GetResponseStream()


                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim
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
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try
        ' Scan.TransferPiclistboxLbQty shows the count of Scan.TransferGroupBox, which none of the
        ' downloads above touch, so it shows whatever that list held before this call.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Assigning the Integer count to Text converts it to its decimal form, so 12 items show as
        ' "12". The count includes fallback and empty entries. For example, a list whose download
        ' failed after two lines shows 3: two lines plus the fallback.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Each label pairs with the list of the same letter, not with the file letter, so
        ' PiclistboxLbQtyA counts the lines that came from file b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The label name uses a lower-case e and the list an upper-case E. Names ignore case, so
        ' this still pairs label e with list E.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        ' From list i onward, label and list letters match in both spelling and case.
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
        ' The last label reads SenderGroupBoxs, filled from file t. A list whose download failed
        ' still reports at least its one fallback item.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub
End Class

' Fills twenty list controls on PlayerControl from twenty text files fetched over HTTPS, then
' writes each control's item count into a matching label. The single method runs one
' self-contained Try block per file in a fixed order. A failed download or read affects only its
' own list, which gets a placeholder entry, and the next block still runs. This method only
' appends and never clears a list, so calling it again adds every entry a second time. Option
' Compare Text makes string comparisons here, including the blank-line test, use text rather than
' binary comparison.
Option Compare Text
Imports System.IO
Imports System.Drawing.Text
Imports System.Net
Imports System.Net.Sockets
Imports WMPLib
Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Downloads each file synchronously on the calling thread, one after another, so the caller
    ''' waits for up to twenty round trips before any label is updated. skipBlankLines applies the
    ''' same way to every file and decides whether lines that are empty after trimming are dropped
    ''' or kept as empty entries.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB25(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' This block covers the whole first file, from request through response and stream to the
        ' read loop. Any exception inside it, from name resolution and connection failures to read
        ' errors, lands in the Catch below instead of ending the method.
        Try
            ' WebRequest.Create picks the HTTP handler from the https scheme, so the response can
            ' be held as HttpWebResponse. GetResponse throws a WebException for error statuses
            ' such as 404, which also sends control to the Catch.
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25LINKS.txt")
            ' The three nested Using blocks dispose the reader, stream and response in reverse
            ' order on every exit path, including the Exit Try below and any exception.
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        ' EndOfStream is True once the reader has no further character available,
                        ' which ends the loop. An empty file ends it at once and adds nothing.
                        ' Because no exception is raised in that case, the list stays empty rather
                        ' than getting the default entry.
                        While Not sr.EndOfStream
                            ' Trim strips leading and trailing whitespace before the blank test,
                            ' so a line of only spaces counts as blank. Example: a body of
                            ' "alpha", "  ", "beta" gives two items when skipBlankLines is True.
                            ' It gives three when it is False, with an empty string in the middle.
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' Items are added straight to the ListBox collection, which
                                    ' keeps the file's order and keeps duplicate lines.
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                        ' Exit Try leaves the block once the reader is exhausted. The Using blocks
                        ' still dispose their objects as control passes out of them, and execution
                        ' continues at the next file's Try.
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' The placeholder is added after any lines already read, so a download that breaks
            ' mid-stream leaves a partial list followed by this entry. The count label below
            ' includes it.
            PlayerControl.SenderListBox.Items.Add("directory.example")

        End Try
        ' The file with suffix b fills SenderGroupBoxA. From here on, each file letter maps to the
        ' control one letter earlier, down to the t file, which fills SenderGroupBoxs.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25bLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' If the b file fails before any line is read, SenderGroupBoxA holds only this
            ' placeholder, so its label later shows 1 rather than 0.
            PlayerControl.SenderGroupBoxA.Items.Add("directory.example")

        End Try
        ' The c file fills SenderGroupBoxb. This block starts only after the previous one has
        ' finished or failed, so a slow server for an earlier file delays every later list.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25cLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxb.Items.Add("directory.example")

        End Try
        ' The d file fills SenderGroupBoxc. Each block declares its own request, response and
        ' reader inside its Try, so nothing carries from one file to the next except the shared
        ' skipBlankLines flag.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25dLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxc.Items.Add("directory.example")

        End Try
        ' The e file fills SenderGroupBoxd. The read, trim, filter and fallback steps match the
        ' first block exactly; only the file and the target control differ.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25eLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxd.Items.Add("directory.example")

        End Try
        ' The f file fills SenderGroupBoxE. Visual Basic names are not case-sensitive, so this is
        ' the same control whose count later feeds PiclistboxLbQtye.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25fLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' A failure here adds the placeholder to SenderGroupBoxE only; lists already filled by
            ' earlier blocks keep their entries.
            PlayerControl.SenderGroupBoxE.Items.Add("directory.example")

        End Try
        ' The g file fills SenderGroupBoxF.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25gLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxF.Items.Add("directory.example")

        End Try
        ' The h file fills SenderGroupBoxG.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25hLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxG.Items.Add("directory.example")

        End Try
        ' The i file fills SenderGroupBoxH.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25iLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxH.Items.Add("directory.example")

        End Try
        ' The j file fills SenderGroupBoxi.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25jLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxi.Items.Add("directory.example")

        End Try
        ' The k file fills SenderGroupBoxj.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25kLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxj.Items.Add("directory.example")

        End Try
        ' The l file fills SenderGroupBoxk.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25lLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxk.Items.Add("directory.example")

        End Try
        ' The m file fills SenderGroupBoxl.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25mLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxl.Items.Add("directory.example")

        End Try
        ' The n file fills SenderGroupBoxm.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25nLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxm.Items.Add("directory.example")

        End Try
        ' The o file fills SenderGroupBoxn.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25oLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxn.Items.Add("directory.example")

        End Try
        ' The p file fills SenderGroupBoxo.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25pLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxo.Items.Add("directory.example")

        End Try
        ' The q file fills SenderGroupBoxp.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25qLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxp.Items.Add("directory.example")

        End Try
        ' The r file fills SenderGroupBoxq.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25rLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxq.Items.Add("directory.example")

        End Try
        ' The s file fills SenderGroupBoxr.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25sLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxr.Items.Add("directory.example")

        End Try
        ' The t file, the last download, fills SenderGroupBoxs. After this block, control always
        ' reaches the label updates below, because every block catches its own exceptions.
        Try
            Dim request As WebRequest = WebRequest.Create("https://lists.example/categories/CATB25/CATB25tLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using s As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(s)
                        While Not sr.EndOfStream
                            ' As in every block, a whitespace-only line becomes an empty string
                            ' here. With skipBlankLines False, it appears as a blank row in the
                            ' list and counts toward the label.
                            Dim line As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        End While
                        Exit Try
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' This is the last fallback. Once it has run or been skipped, every list holds the
            ' file's lines, a placeholder, or nothing at all when the file was empty.
            PlayerControl.SenderGroupBoxs.Items.Add("directory.example")

        End Try
        ' This method does not fill TransferGroupBox on Scan, so its label shows that list's count
        ' as it stands when this line runs. Each integer Count is converted to text when it is
        ' assigned to Text.
        Scan.TransferPiclistboxLbQty.Text = (Scan.TransferGroupBox.Items.Count())
        ' The labels are set only after all twenty downloads, so each shows the final count for
        ' its list. Example: a 5-line file with one blank line gives 4 when skipBlankLines is True
        ' and 5 when it is False. A failed file with nothing read gives 1.
        PlayerControl.PiclistboxLbQty1.Text = (PlayerControl.SenderListBox.Items.Count())
        ' From here, each label letter matches its control letter, so PiclistboxLbQtyA reports the
        ' list filled from the b file.
        PlayerControl.PiclistboxLbQtyA.Text = (PlayerControl.SenderGroupBoxA.Items.Count())
        PlayerControl.PiclistboxLbQtyb.Text = (PlayerControl.SenderGroupBoxb.Items.Count())
        PlayerControl.PiclistboxLbQtyc.Text = (PlayerControl.SenderGroupBoxc.Items.Count())
        PlayerControl.PiclistboxLbQtyd.Text = (PlayerControl.SenderGroupBoxd.Items.Count())
        ' PiclistboxLbQtye pairs with SenderGroupBoxE; differences in case between the two names
        ' do not matter in Visual Basic.
        PlayerControl.PiclistboxLbQtye.Text = (PlayerControl.SenderGroupBoxE.Items.Count())
        PlayerControl.PiclistboxLbQtyf.Text = (PlayerControl.SenderGroupBoxF.Items.Count())
        PlayerControl.PiclistboxLbQtyg.Text = (PlayerControl.SenderGroupBoxG.Items.Count())
        PlayerControl.PiclistboxLbQtyh.Text = (PlayerControl.SenderGroupBoxH.Items.Count())
        PlayerControl.PiclistboxLbQtyi.Text = (PlayerControl.SenderGroupBoxi.Items.Count())
        PlayerControl.PiclistboxLbQtyj.Text = (PlayerControl.SenderGroupBoxj.Items.Count())
        PlayerControl.PiclistboxLbQtyk.Text = (PlayerControl.SenderGroupBoxk.Items.Count())
        PlayerControl.PiclistboxLbQtyl.Text = (PlayerControl.SenderGroupBoxl.Items.Count())
        PlayerControl.PiclistboxLbQtym.Text = (PlayerControl.SenderGroupBoxm.Items.Count())
        PlayerControl.PiclistboxLbQtyn.Text = (PlayerControl.SenderGroupBoxn.Items.Count())
        PlayerControl.PiclistboxLbQtyo.Text = (PlayerControl.SenderGroupBoxo.Items.Count())
        PlayerControl.PiclistboxLbQtyp.Text = (PlayerControl.SenderGroupBoxp.Items.Count())
        PlayerControl.PiclistboxLbQtyq.Text = (PlayerControl.SenderGroupBoxq.Items.Count())
        PlayerControl.PiclistboxLbQtyr.Text = (PlayerControl.SenderGroupBoxr.Items.Count())
        ' The final label reports SenderGroupBoxs, the list filled from the t file, which
        ' completes the label for each of the twenty lists filled above.
        PlayerControl.PiclistboxLbQtys.Text = (PlayerControl.SenderGroupBoxs.Items.Count())
    End Sub
End Class

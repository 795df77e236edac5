' Fills a set of list boxes on the PlayerControl form with lines downloaded from a series of
' remote text files, then writes each box's item count into a matching label. Each file is fetched
' synchronously in its own Try block, read line by line, trimmed, and appended to one box; when
' skipBlankLines is True, lines that are empty after trimming are dropped. If any step of a fetch
' throws, the Catch appends one fallback entry to that box and the next file is still tried, so
' one failed download never stops the rest. The count labels are set only after every fetch has
' finished. Option Compare Text makes string comparisons in this file case-insensitive, which has
' no effect on the tests against the empty string.
Option Compare Text

Imports System.Net
Imports System.Security.AccessControl
Imports System.IO
Imports System.Net.Mail
Imports WMPLib

Partial Public Class CreatePic5
    Inherits Form


    ''' <summary>
    ''' Blocks the calling thread until all twenty fetches have finished or failed, one after
    ''' another, and writes directly to controls on PlayerControl and Scan, so it has to run on the
    ''' thread that owns those forms. Entries are appended to whatever each box already holds, so
    ''' calling it twice lists every downloaded line twice and the labels count both rounds.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL16(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            ' WebRequest.Create picks the HTTP handler from the https scheme and sends nothing
            ' yet; the request goes out in GetResponse on the next statement.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATLINKS16.txt")

            ' GetResponse throws a WebException for failure statuses such as 404 or 500 as well as
            ' for network and name-resolution errors, so all of these end in the Catch below. It
            ' waits up to the request's default Timeout of 100 seconds, so a stalled server can
            ' hold the form that long per file. The nested Using blocks close the reader, stream
            ' and response in reverse order even when an exception leaves the loop.
            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    ' A StreamReader built without an encoding detects a byte-order mark and
                    ' otherwise decodes the bytes as UTF-8.
                    Using reader As StreamReader = New StreamReader(stream)
                        ' The loop stops once EndOfStream reports no more characters. A file that
                        ' downloads but is empty adds nothing and throws nothing, so its box gets
                        ' no fallback entry and its label shows 0.
                        Do While Not reader.EndOfStream
                            ' ReadLine removes the line terminator (\n, \r or \r\n) and Trim
                            ' removes leading and trailing white space, so "  clip.jpg \r\n" is
                            ' stored as "clip.jpg" and a line of only spaces or tabs becomes "".
                            ' ReadLine returns Nothing only at end of stream, which the loop
                            ' condition rules out before each call, so Trim is never called on
                            ' Nothing.
                            Dim result As String = reader.ReadLine().Trim()
                            ' With the default of False, blank lines are kept as empty items: a
                            ' file containing "a", an empty line and "b" gives three items with an
                            ' empty one in the middle, and its label reads 3. With True the same
                            ' file gives two items and the label reads 2.
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' Any exception lands here, including one thrown partway through reading. Lines
            ' already added stay in the box and the fallback entry goes after them, so a
            ' connection that drops after five lines leaves six items. Execution then continues
            ' with the next Try whatever the failure was.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try
        ' Each remaining block repeats the same fetch, trim, filter and fallback steps against a
        ' different file and a different box, so a change to how lines are read or filtered has to
        ' be made in every block to keep the boxes consistent.
        Try
            ' From here on the letter in the file name runs one ahead of the letter in the box
            ' name: CATL16bLINKS.txt feeds SenderGroupBoxA, and the same offset holds through
            ' CATL16tLINKS.txt feeding SenderGroupBoxs.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16bLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            ' The value added is the trimmed text, so the box never holds the raw
                            ' line with its surrounding white space.
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' The fallback is a single fixed entry, so a failed fetch always leaves exactly one
            ' extra item in SenderGroupBoxA on top of any lines read before the failure.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try
        Try
            ' CATL16cLINKS.txt feeds SenderGroupBoxb, keeping the one-letter offset between file
            ' and box.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16cLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try
        Try
            ' CATL16dLINKS.txt feeds SenderGroupBoxc.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16dLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try
        Try
            ' CATL16eLINKS.txt feeds SenderGroupBoxd.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16eLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try
        Try
            ' CATL16fLINKS.txt feeds SenderGroupBoxE. Box names switch to upper case for E through
            ' H while file names stay lower case; VB identifiers ignore case, so the casing does
            ' not affect which control is used.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16fLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try
        Try
            ' CATL16gLINKS.txt feeds SenderGroupBoxF.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16gLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try
        Try
            ' CATL16hLINKS.txt feeds SenderGroupBoxG.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16hLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try
        Try
            ' CATL16iLINKS.txt feeds SenderGroupBoxH, the last of the upper-case box names.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16iLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try
        Try
            ' CATL16jLINKS.txt feeds SenderGroupBoxi; box names return to lower case from here on.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16jLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try
        Try
            ' CATL16kLINKS.txt feeds SenderGroupBoxj.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16kLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try
        Try
            ' CATL16lLINKS.txt feeds SenderGroupBoxk.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16lLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try
        Try
            ' CATL16mLINKS.txt feeds SenderGroupBoxl.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16mLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try
        Try
            ' CATL16nLINKS.txt feeds SenderGroupBoxm.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16nLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try
        Try
            ' CATL16oLINKS.txt feeds SenderGroupBoxn.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16oLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try
        Try
            ' CATL16pLINKS.txt feeds SenderGroupBoxo.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16pLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try
        Try
            ' CATL16qLINKS.txt feeds SenderGroupBoxp.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16qLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try
        Try
            ' CATL16rLINKS.txt feeds SenderGroupBoxq.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16rLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try
        Try
            ' CATL16sLINKS.txt feeds SenderGroupBoxr.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16sLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try
        Try
            ' CATL16tLINKS.txt feeds SenderGroupBoxs, the last box filled before the counts are
            ' written.
            Dim request As WebRequest = WebRequest.Create("https://files.example/browse/CATEGORIES/CATL16/CATL16tLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim result As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If result <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(result)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(result)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' As in every block, a failure here affects only this box, and control falls through
            ' to the label updates either way.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try
        ' Assigning an Integer count to Text relies on VB's implicit conversion to a decimal
        ' string, so 12 items display as "12". TransferGroupBox on the Scan form is not filled by
        ' this method, so this label reports whatever that box already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The labels are written only after all the fetches, so each count includes the downloaded
        ' lines, any fallback entry and anything left from earlier calls. For example, a 12-line
        ' file with 2 blank lines, read with skipBlankLines True into an empty box, makes this
        ' label read 10.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Labels and boxes are paired by letter from here down, A with A through s with s, one
        ' line per box in the same order as the fetch blocks above.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The lower-case label names e through h pair with the upper-case box names E through H;
        ' since VB matches identifiers regardless of case, these pairings refer to the intended
        ' controls.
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
        ' This is the last of the count labels. A box whose fetch failed with nothing read shows 1
        ' here, the fallback entry alone.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


    End Sub


End Class

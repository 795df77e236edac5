Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills SenderListBox and the lettered SenderGroupBox lists on PlayerControl from fixed
    ''' text-file addresses, one entry per line, then refreshes the count labels. It never
    ''' clears any list first, so a second call appends a second copy of every entry and the
    ''' labels show the combined totals. All twenty requests run synchronously, one after
    ''' another, so the method returns only after each download has finished or failed.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL3(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' Each list has its own Try block. A failed download only affects its own list, and
        ' the blocks after it still run.
        Try
            ' The https scheme makes WebRequest.Create return an HTTP request. That is what
            ' lets the DirectCast on the next line succeed.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATLINKS3.txt")
            ' GetResponse throws a WebException for error status codes (4xx, 5xx), timeouts
            ' and unreachable hosts, and the Catch below handles them. If the address were
            ' changed to a non-HTTP scheme, DirectCast would throw InvalidCastException and
            ' land in the same Catch.
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' A StreamReader built only from a stream decodes UTF-8 and honours a byte
                    ' order mark. A file saved in another code page would show its non-ASCII
                    ' characters wrongly in the list.
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        ' EndOfStream is True once nothing is left. A successful response with an
                        ' empty body adds no items and no default entry, because the Catch
                        ' only runs on an exception. That list then stays as it was, and its
                        ' count label shows 0 if it started empty.
                        Do While Not sr.EndOfStream
                            ' Trim strips leading and trailing whitespace, including tabs. For
                            ' example, "  a.example \t" becomes "a.example", and a line
                            ' holding only spaces becomes "", so the blank check below also
                            ' catches whitespace-only lines.
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                ' The comparison is with the trimmed text, so only lines that
                                ' were empty or all whitespace are dropped. Duplicate lines
                                ' are never filtered and each one is added.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                ' With skipBlankLines False, empty strings become list items
                                ' and are counted. A file of 3 links and 1 blank line gives a
                                ' count of 4.
                                PELNELIA.PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Lines added before the failure stay in the list, and this default entry is
            ' appended after them. If 5 lines were read and then the connection dropped, the
            ' list holds 6 items. If the request failed before any line was read, it holds
            ' just this one entry.
            PELNELIA.PlayerControl.SenderListBox.Items.Add("animalplanet.com")
        End Try

        ' File and box letters are offset by one. CATL3bLINKS fills SenderGroupBoxA, not a box
        ' named b.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3bLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every SenderGroupBox gets the same default entry on failure. SenderListBox uses
            ' a different one.
            PELNELIA.PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try

        ' CATL3cLINKS fills SenderGroupBoxb, keeping the one-letter offset.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3cLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try

        ' CATL3dLINKS fills SenderGroupBoxc, and the offset continues the same way through the
        ' remaining blocks.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3dLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3eLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try

        Try
            ' CATL3fLINKS fills SenderGroupBoxE. The box names use capitals for E through H
            ' and lowercase from i onward. Visual Basic identifiers are case-insensitive, so
            ' the casing does not change which control is used.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3fLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3gLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3hLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try

        Try
            ' CATL3iLINKS fills SenderGroupBoxH, the last capitalised name. The next block
            ' goes to SenderGroupBoxi.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3iLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3jLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3kLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3lLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3mLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3nLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try

        Try
            ' CATL3oLINKS fills SenderGroupBoxn. Keep the offset in mind when adding or moving
            ' a block, or a file will land in its neighbour's list.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3oLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3pLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3qLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3rLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try

        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3sLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try

        ' The last file, CATL3tLINKS, fills SenderGroupBoxs. Together with CATLINKS3 and the
        ' files b through s, that makes twenty downloads in this method.
        Try
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL3/CATL3tLINKS.txt")
            Using response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using sr As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not sr.EndOfStream
                            Dim line As String = sr.ReadLine.Trim()
                            If skipBlankLines Then 'If the caller wants to skip blank lines (or lines that only contain whitespace), and the line is _ 'a blanker (or a ghostie who only contains whitespace), then don't add it. Otherwise, add it.
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else 'Otherwise, the caller does not want to skip blank lines, so we add the lines no matter what.
                                PELNELIA.PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try

        ' This label on Scan is set from TransferGroupBox, which this method does not fill. It
        ' shows whatever count that list already has.
        PELNELIA.Scan.TransferPiclistboxLbQty.Text = PELNELIA.Scan.TransferGroupBox.Items.Count
        ' The counts are read only after all twenty blocks have run, so they include default
        ' entries from failed downloads and, with skipBlankLines False, any blank entries.
        ' Assigning the Integer count to Text relies on implicit conversion, which this file
        ' allows because it does not turn Option Strict on. A list of 12 items shows "12".
        PELNELIA.PlayerControl.PiclistboxLbQty1.Text = PELNELIA.PlayerControl.SenderListBox.Items.Count
        ' The label letters follow the box letters, not the file letters. PiclistboxLbQtyA
        ' shows the size of SenderGroupBoxA, which holds the contents of CATL3bLINKS.
        PELNELIA.PlayerControl.PiclistboxLbQtyA.Text = PELNELIA.PlayerControl.SenderGroupBoxA.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyb.Text = PELNELIA.PlayerControl.SenderGroupBoxb.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyc.Text = PELNELIA.PlayerControl.SenderGroupBoxc.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyd.Text = PELNELIA.PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye is paired with SenderGroupBoxE. Only the casing of the letter
        ' differs between the two names.
        PELNELIA.PlayerControl.PiclistboxLbQtye.Text = PELNELIA.PlayerControl.SenderGroupBoxE.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyf.Text = PELNELIA.PlayerControl.SenderGroupBoxF.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyg.Text = PELNELIA.PlayerControl.SenderGroupBoxG.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyh.Text = PELNELIA.PlayerControl.SenderGroupBoxH.Items.Count
        ' From here on, labels and boxes share the same lowercase letter, still one behind the
        ' file letter. PiclistboxLbQtyi counts SenderGroupBoxi, which was loaded from
        ' CATL3jLINKS.
        PELNELIA.PlayerControl.PiclistboxLbQtyi.Text = PELNELIA.PlayerControl.SenderGroupBoxi.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyj.Text = PELNELIA.PlayerControl.SenderGroupBoxj.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyk.Text = PELNELIA.PlayerControl.SenderGroupBoxk.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyl.Text = PELNELIA.PlayerControl.SenderGroupBoxl.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtym.Text = PELNELIA.PlayerControl.SenderGroupBoxm.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyn.Text = PELNELIA.PlayerControl.SenderGroupBoxn.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyo.Text = PELNELIA.PlayerControl.SenderGroupBoxo.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyp.Text = PELNELIA.PlayerControl.SenderGroupBoxp.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyq.Text = PELNELIA.PlayerControl.SenderGroupBoxq.Items.Count
        PELNELIA.PlayerControl.PiclistboxLbQtyr.Text = PELNELIA.PlayerControl.SenderGroupBoxr.Items.Count
        ' The last label counts SenderGroupBoxs, loaded from CATL3tLINKS. A new list needs a
        ' new download block above and a matching label line here, or its count will never be
        ' shown.
        PELNELIA.PlayerControl.PiclistboxLbQtys.Text = PELNELIA.PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

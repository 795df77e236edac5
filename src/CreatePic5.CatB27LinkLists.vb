' Downloads twenty plain-text link lists from fixed HTTPS addresses and appends their lines to
' list controls on PlayerControl, one list per file, then writes each list's item count into a
' matching label. The single method runs twenty self-contained Try blocks one after another, and
' each block requests a file, reads it line by line and adds trimmed lines. A failure in one
' download never stops the later blocks; the failed block adds one placeholder entry instead.
' Counts are read only after all twenty blocks finish, so each label covers everything added here
' plus whatever the list already held. Option Compare Text makes string comparisons in this file
' text-based rather than binary.
Option Compare Text
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the twenty PlayerControl lists from the CATB27 files and then refreshes the count
    ''' labels. skipBlankLines decides whether lines that are empty after trimming are dropped
    ''' (True) or added as empty items (False, the default). Items are appended and never cleared,
    ''' so a second call adds every line again after the first set. All work runs synchronously on
    ''' the calling thread, so the caller waits until each download has finished or failed.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB27(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' First block: CATB27LINKS.txt feeds SenderListBox, the only target not named
        ' SenderGroupBox. An exception from creating the request, connecting, converting the
        ' response or reading lines lands in the Catch below, and execution then continues with
        ' the next block.
        Try
            ' No Timeout is set on the request, so the default timeout of the created request
            ' applies, and a slow server delays this block and every later one.
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27LINKS.txt")
            ' GetResponse returns a WebResponse, and this assignment narrows it to
            ' HttpWebResponse; a non-HTTP response would raise an exception that the Catch handles
            ' like a network error, as does a WebException from an error status code.
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    ' The nested Using blocks close the reader, the stream and the response in
                    ' reverse order, even when reading throws partway through. StreamReader
                    ' detects the encoding from a byte order mark and otherwise reads UTF-8.
                    Using reader As New System.IO.StreamReader(stream)
                        ' EndOfStream is True at the end of the stream, so ReadLine inside the loop
                        ' never returns Nothing and Trim cannot fail on it.
                        While Not reader.EndOfStream
                            ' ReadLine has already removed the line ending, and Trim removes
                            ' leading and trailing white space, so "  abc  " becomes "abc" and a
                            ' line of only spaces or tabs becomes empty.
                            Dim line As String = reader.ReadLine.Trim
                            ' With skipBlankLines True, a file with lines "a", "", " b " yields
                            ' the items "a" and "b". With False it yields "a", an empty item, and
                            ' "b", and the empty item is counted in the label.
                            If skipBlankLines Then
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
            ' The placeholder is appended after any lines added before the failure, so a download
            ' that breaks midway leaves a partial list followed by this entry. A list that
            ' received nothing shows exactly one item, and its label will read 1.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try

        ' Second block: the file with suffix b goes to SenderGroupBoxA. From here on each file
        ' letter maps to the control letter one step earlier in the alphabet (c to b, d to c, up
        ' to t to s), which matters when adding, removing or renaming a block.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27bLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
                        ' Same read loop as the first block: EndOfStream is checked before each
                        ' ReadLine.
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
            ' Fallback for SenderGroupBoxA; the label PiclistboxLbQtyA reflects it at the end of
            ' the method.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try

        ' File c goes to SenderGroupBoxb. Control names mix upper and lower case (A, b, c, d, E,
        ' F, G, H, i ...); Visual Basic identifiers are case-insensitive, so the casing has no
        ' effect on which control is used.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27cLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try

        ' File d goes to SenderGroupBoxc. Because the blocks share no state, moving a block
        ' changes only when its download happens, not which list receives which file.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27dLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            ' The placeholder text is the same in every block, so the lists alone do not show
            ' which download failed, only that this list's did.
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try

        ' File e goes to SenderGroupBoxd.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27eLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try

        ' File f goes to SenderGroupBoxE, whose count is later shown in PiclistboxLbQtye.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27fLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try

        ' File g goes to SenderGroupBoxF.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27gLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try

        ' File h goes to SenderGroupBoxG. By this point seven downloads have run in sequence, and
        ' each waits for the previous one to finish or fail.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27hLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try

        ' File i goes to SenderGroupBoxH.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27iLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try

        ' File j goes to SenderGroupBoxi.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27jLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try

        ' File k goes to SenderGroupBoxj.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27kLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try

        ' File l goes to SenderGroupBoxk; the letter l in the address is lower case and is not the
        ' digit one.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27lLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try

        ' File m goes to SenderGroupBoxl.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27mLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try

        ' File n goes to SenderGroupBoxm.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27nLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try

        ' File o goes to SenderGroupBoxn.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27oLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try

        ' File p goes to SenderGroupBoxo.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27pLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try

        ' File q goes to SenderGroupBoxp.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27qLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try

        ' File r goes to SenderGroupBoxq.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27rLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try

        ' File s goes to SenderGroupBoxr.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27sLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try

        ' Last block: file t goes to SenderGroupBoxs. After it completes, every list has either
        ' its file's lines, a partial set plus the placeholder, or only the placeholder.
        Try
            Dim r As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/links/CATEGORIES/CATB27/CATB27tLINKS.txt")
            Using response As System.Net.HttpWebResponse = r.GetResponse
                Using stream As System.IO.Stream = response.GetResponseStream
                    Using reader As New System.IO.StreamReader(stream)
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
            ' Fallback for the last list; no download follows, so control moves straight on to the
            ' label updates.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try


        ' Refreshes Scan's transfer count from Scan.TransferGroupBox, which no block here fills,
        ' so this label shows that list's size as it stands when the method runs.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Count is an Integer and is converted to its decimal text when assigned to Text, so a
        ' list with 12 items shows "12". The count includes items added before this call and any
        ' placeholder entry.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Each of the following labels pairs with the list of the same letter, so the count-label
        ' letters match the list letters, not the file letters.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The label name uses lower-case e while the list is SenderGroupBoxE; the pairing still
        ' matches by letter.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        ' From i onward, the label and list letters are both lower case and follow the same
        ' one-to-one pairing.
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
        ' Last label, for SenderGroupBoxs, which holds the lines of the file with suffix t.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


    End Sub


End Class

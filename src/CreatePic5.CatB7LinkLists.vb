' Fills twenty list controls on PlayerControl with lines downloaded from twenty remote text files,
' then writes each list's item count into a matching label. A single method does the work as a
' fixed sequence of blocks, and each file gets its own request, read loop and error handler, so a
' failed download affects only its own list. The counts are written last, after every list has
' been filled, so they include any placeholder entries. Option Compare Text makes the = and <>
' string comparisons in this file case-insensitive, but the only comparison here is the blank-line
' test against an empty string.
Option Compare Text

Imports System.IO
Imports System.Security.Cryptography
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Runs the twenty downloads one after another on the calling thread and returns only when each
    ''' has finished or failed. Lines are appended and no list is cleared first, so calling this
    ''' twice leaves each list holding both downloads: a 5-line file would then give 10 items.
    ''' skipBlankLines is the single switch shared by all twenty read loops.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB7(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Each download sits in its own Try. An exception here is caught before the next file is
        ' requested, so the remaining lists still load. Causes include no network, a name lookup
        ' failure and an HTTP error status.
        Try
            ' WebRequest.Create chooses the request type from the https scheme. This first file
            ' feeds SenderListBox, whose count later goes to PiclistboxLbQty1 rather than to a
            ' lettered label.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7LINKS.txt")
            ' GetResponse blocks until the server answers and throws a WebException on a
            ' non-success status such as 404, which sends control to the Catch. It returns a
            ' WebResponse, which is narrowed implicitly to HttpWebResponse here.
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                ' The three nested Using blocks dispose the reader, then the stream, then the
                ' response. They do this whether the loop ends normally or an exception leaves it
                ' early, so a failed read does not hold the connection open.
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' Without an encoding argument, StreamReader detects a byte-order mark if one
                    ' is present and otherwise decodes the body as UTF-8.
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        ' EndOfStream is True once the reader has no more characters, which ends
                        ' the loop. An empty file adds nothing and is not a failure, so that list
                        ' gets no default entry and can show a count of zero.
                        Do While Not reader.EndOfStream
                            ' Trim strips leading and trailing white space. A line "  abc  " is
                            ' stored as "abc", and a line of only spaces becomes an empty string.
                            ' The EndOfStream guard keeps ReadLine from returning Nothing here,
                            ' which would make Trim throw.
                            Dim line As String = reader.ReadLine.Trim()
                            ' With skipBlankLines True, only non-empty trimmed lines are added, so
                            ' a file reading "a", "", "b" yields 2 items. With the default False,
                            ' the same file yields 3 items, and the middle one is an empty string.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' In this branch blank lines are kept as empty entries and count
                                ' toward the label total.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' On any exception in this block, one placeholder entry is appended. Lines added
            ' before the failure stay: a connection that drops after 3 lines leaves 4 items, and a
            ' request that fails before any line is read leaves exactly 1.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try

        ' This block follows the first block's pattern, but the file's suffix letter is one step
        ' ahead of the control's letter. File b fills SenderGroupBoxA, c fills SenderGroupBoxb,
        ' and so on until file t fills SenderGroupBoxs. Adding or removing a file means keeping
        ' that offset and the matching count label in step.
        Try
            ' No Timeout is set, so the WebRequest default applies, and an unresponsive server can
            ' stall this block before the next one starts.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7bLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' Items.Add appends at the end, so entries go in in the order
                                    ' the file lists them.
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This fallback lands in SenderGroupBoxA and is counted later by PiclistboxLbQtyA.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try

        ' File c fills SenderGroupBoxb. VB identifiers ignore case, so the mixed lower and upper
        ' case in control and label names does not change which control is used.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7cLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            ' The placeholder for SenderGroupBoxb is added even if some of the file's lines were
            ' already added before the error.
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try

        ' File d fills SenderGroupBoxc, following the one-letter offset.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7dLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try

        ' File e fills SenderGroupBoxd, whose count is written to PiclistboxLbQtyd at the end.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7eLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try

        ' File f fills SenderGroupBoxE. Its label is spelled PiclistboxLbQtye, and because case is
        ' ignored it is the same pairing as the others.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7fLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A failure here leaves SenderGroupBoxE with its placeholder and lets the g file be
            ' requested next.
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try

        ' File g fills SenderGroupBoxF. Like every block, its request starts only after the
        ' previous block's Using scopes have closed.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7gLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try

        ' File h fills SenderGroupBoxG. The total running time is the sum of all twenty request
        ' times, so one slow file delays every later list.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7hLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try

        ' File i fills SenderGroupBoxH.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7iLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try

        ' File j fills SenderGroupBoxi. This block is independent of the others, so its success
        ' does not depend on whether earlier files loaded.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7jLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try

        ' File k fills SenderGroupBoxj.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7kLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try

        ' File l fills SenderGroupBoxk.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7lLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try

        ' File m fills SenderGroupBoxl, with the lowercase L of the control name matching the l
        ' label at the end.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7mLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try

        ' File n fills SenderGroupBoxm.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7nLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try

        ' File o fills SenderGroupBoxn.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7oLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try

        ' File p fills SenderGroupBoxo.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7pLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try

        ' File q fills SenderGroupBoxp.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7qLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try

        ' File r fills SenderGroupBoxq.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7rLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try

        ' File s fills SenderGroupBoxr.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7sLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try

        ' File t fills SenderGroupBoxs in the last download block. Whether it succeeds or fails,
        ' control then moves on to the count labels.
        Try
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB7/CATB7tLINKS.txt")
            Using response As System.Net.HttpWebResponse = myRequest.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine.Trim()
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
        Catch ex As Exception
            ' After this point every list has been filled, or has received its placeholder, or is
            ' empty because its file had no usable lines.
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try

        ' Scan's transfer count is refreshed here as well, although this method adds nothing to
        ' Scan.TransferGroupBox. That label shows whatever the list already holds. Each Count is
        ' an Integer assigned to a Text string and is converted implicitly, so 12 items display as
        ' "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' These assignments run only after all twenty downloads, so each label reflects the final
        ' contents. A list whose download failed before any line was read shows 1, and moving a
        ' label line above its block would show a stale count.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here each label takes the list filled by the file one letter later.
        ' PiclistboxLbQtyA counts the items that came from file b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye and SenderGroupBoxE pair up despite the different case, because VB
        ' resolves the names case-insensitively.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        ' This lowercase-L pair counts the items from file m.
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' This is the last label and counts SenderGroupBoxs, the list filled from file t, which
        ' closes the twenty-list sequence.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

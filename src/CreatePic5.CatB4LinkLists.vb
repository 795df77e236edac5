' Downloads twenty text lists over HTTPS and loads each one, line by line, into its own list
' control on PlayerControl, then writes every control's item count into a matching label.
' ReturnTextFromURLCatB4 runs twenty Try blocks of the same shape in a fixed order. The first
' fills SenderListBox, and the next nineteen fill SenderGroupBoxA through SenderGroupBoxs, with
' each file's letter one step ahead of its box's letter. Each block catches its own exceptions and
' adds one fallback entry, so a failed download never stops the ones after it. The counts are
' written only after all twenty blocks finish, so they include those fallback entries.
Option Compare Text
Imports System.Net
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' skipBlankLines decides whether lines that are empty after trimming become list entries; by
    ''' default they are kept. Items are only appended, never cleared, so a second call adds every
    ''' line again after the first call's entries, and the counts grow to match. Nothing is
    ''' returned: the results are the list contents and the labels.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB4(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' The first block fills SenderListBox from the file with no letter suffix. Everything from
        ' creating the request to the last ReadLine sits inside the Try, so any failure at any of
        ' these steps lands in the Catch below.
        Try
            ' WebRequest.Create picks the request type from the scheme. For an https address it
            ' returns an HTTP request, which is what lets the cast on the next line succeed.
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4LINKS.txt")
            ' GetResponse blocks until the server answers. It throws a WebException for a
            ' non-success status such as 404, so a missing file goes straight to the fallback
            ' entry without adding any lines. The Using blocks dispose the response, stream and
            ' reader in reverse order, even when an exception leaves them early, which releases
            ' the connection before the next download starts.
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    ' A StreamReader with no encoding argument reads UTF-8, and switches if the
                    ' data begins with a byte order mark.
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' EndOfStream is True at the end of the stream, which ends the loop. An
                        ' empty file adds nothing and raises no error, so its list gets no fallback
                        ' entry and its count shows 0.
                        While Not reader.EndOfStream
                            ' ReadLine ends a line at CR, LF or CR LF, and Trim removes leading
                            ' and trailing whitespace. A line holding "  item  " is stored as
                            ' "item", and a line holding only spaces or tabs becomes empty text.
                            Dim data As String = reader.ReadLine.Trim()
                            ' With skipBlankLines True, a three-line file whose middle line is
                            ' blank adds two entries. With it False, the same file adds three, and
                            ' the empty middle entry still counts in the label.
                            If skipBlankLines Then
                                If data <> "" Then
                                    ' Add appends at the end, so entries keep the file's line
                                    ' order and follow anything already in the list.
                                    PlayerControl.SenderListBox.Items.Add(data)
                                End If
                            Else
                                ' When blank lines are kept, an empty entry is added as well and
                                ' shows as an empty row in the list.
                                PlayerControl.SenderListBox.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback entry is appended after whatever lines were read before the failure. If
            ' five lines arrive and the connection then drops, the list ends with six entries: the
            ' five lines and this one. Each block adds at most one fallback.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try

        ' The second block reads the file with suffix b into SenderGroupBoxA, which starts the
        ' one-letter shift between file names and box names that runs through all nineteen
        ' group-box blocks. Each block declares its own request inside its Try, so nothing carries
        ' over from the block above.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4bLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every block uses the same fallback text, so the entry alone does not show which
            ' download failed; only the box it lands in does.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try

        ' File c feeds SenderGroupBoxb. Box names mix upper and lower case letters, and the code
        ' uses them exactly as they stand.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4cLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try

        ' File d feeds SenderGroupBoxc. The blocks run strictly one after another, so the total
        ' wait is the sum of all twenty downloads.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4dLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try

        ' File e feeds SenderGroupBoxd, whose letter is again one step behind the file's.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4eLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Adding the fallback here does not stop the block for file f below from running.
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try

        ' File f feeds SenderGroupBoxE.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4fLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4gLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4hLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try

        ' File i feeds SenderGroupBoxH. To change one list's source, edit both the address and the
        ' target box inside the same block, because nothing else ties the two together.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4iLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4jLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4kLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try

        ' File l feeds SenderGroupBoxk. A new list needs its own block here and its own label line
        ' below; without the label line, its count is never shown.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4lLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4mLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4nLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4oLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4pLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4qLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4rLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(data)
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
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4sLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try

        ' In the last block, file t feeds SenderGroupBoxs, the final box whose count is written
        ' below.
        Try
            Dim request As WebRequest = System.Net.WebRequest.Create("https://files.example/lists/CATEGORIES/CATB4/CATB4tLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        While Not reader.EndOfStream
                            Dim data As String = reader.ReadLine.Trim()
                            If skipBlankLines Then
                                If data <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(data)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(data)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' As in every other block, this fallback is added before the counts are written, so it
            ' is included in PiclistboxLbQtys.
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try

        'the row below updates the collection number on the form.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Items.Count is an Integer, and assigning it to Text converts it to its decimal text, so
        ' 12 entries show as 12. The Scan label written just above counts TransferGroupBox, which
        ' this method does not fill.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' Each label is paired with the box of the same letter, so PiclistboxLbQtyA shows the
        ' count loaded from the file with suffix b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Label letters here are lower case while some box letters are upper case, as with
        ' PiclistboxLbQtye and SenderGroupBoxE. The pairing follows the letter, not the exact
        ' name.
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
        ' These counts include kept blank entries, fallback entries and anything left from earlier
        ' calls. A count of 1 may therefore mean either a one-line file or a failed download.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

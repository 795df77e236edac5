' Fills twenty list controls on PlayerControl with lines downloaded from twenty fixed text files,
' then writes each list's item count into its matching label on PlayerControl, plus one label on
' Scan. ReturnTextFromURLCatB30 runs its twenty Try blocks one after another. Each block requests
' one file, reads it line by line and appends the trimmed lines to one list. A failure inside a
' block is caught there, appends one fallback entry to that list and lets the next block run. The
' count labels are set only after every block has finished.
Option Compare Text
Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Runs synchronously: each GetResponse call waits for its server, so the method returns only
    ''' after all twenty downloads have succeeded or failed, and a slow host delays every later
    ''' list. Items are appended to whatever the lists already hold, and nothing here clears them,
    ''' so a second call adds a second copy of every line. skipBlankLines decides whether lines that
    ''' are empty after trimming become items. For a file holding "a", "  " and " b ", False gives
    ''' "a", "" and "b" (count 3), and True gives "a" and "b" (count 2).
    ''' </summary>
    Public Sub ReturnTextFromURLCatB30(url As String, Optional skipBlankLines As Boolean = False)
        ' In the first block, the file without a suffix letter fills SenderListBox. The Try covers
        ' creating the request, fetching the response, reading and every Add, so an exception in
        ' any of them lands in this block's Catch and nowhere else.
        Try
            ' For an https address WebRequest.Create returns an HTTP request object, and nothing
            ' is sent over the network until GetResponse is called.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30LINKS.txt")
            ' GetResponse sends the request and blocks until the response headers arrive. A
            ' non-success status or a connection failure raises a WebException, which the Catch
            ' turns into the fallback entry. The assignment relies on implicit conversion from the
            ' returned WebResponse to HttpWebResponse.
            Using response As HttpWebResponse = request.GetResponse()
                ' The three nested Using blocks dispose the reader, the stream and the response
                ' innermost first, even when an exception leaves the loop, so the response is
                ' closed before the Catch runs.
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        ' EndOfStream is True once the stream is exhausted, so the loop ends after
                        ' the last line. An empty file adds nothing and raises no error, so that
                        ' list gets no default entry and its label shows 0.
                        While Not sr.EndOfStream
                            ' ReadLine drops the line terminator (CR, LF or CR LF), and Trim
                            ' removes leading and trailing white space, so a line of only spaces
                            ' or tabs becomes an empty string while inner spaces are kept. A
                            ' single final newline adds no extra item, but a file reading "a"
                            ' followed by two newlines yields "a" and then an empty line.
                            Dim subString As String = sr.ReadLine.Trim()
                            ' Only lines that are empty after Trim are dropped. Duplicate lines
                            ' are kept as separate items, and items appear in file order.
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderListBox.Items.Add(subString)
                            Else
                                ' Blank lines become empty items that still count toward the label
                                ' set at the end of the method.
                                PlayerControl.SenderListBox.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Reached on any failure, including one partway through the file. Lines already added
            ' stay and this entry follows them, so a read that breaks after three lines leaves
            ' four items. A failure before the first line leaves exactly one item, which the count
            ' label cannot tell apart from a one-line file.
            PlayerControl.SenderListBox.Items.Add("directory.example")
        End Try
        ' From here on the file's suffix letter runs one ahead of the list it fills: CATB30b goes
        ' to SenderGroupBoxA, CATB30c to SenderGroupBoxb, and so on up to CATB30t and
        ' SenderGroupBoxs. Each block builds its own request, so a failure above has no effect on
        ' this one.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30bLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    ' A StreamReader built from a stream alone decodes as UTF-8 unless the data
                    ' starts with a byte order mark naming another encoding.
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxA.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This adds the same fallback as the first block, here to SenderGroupBoxA, and one
            ' failing file does not stop the later files from being tried.
            PlayerControl.SenderGroupBoxA.Items.Add("directory.example")
        End Try
        ' CATB30c fills SenderGroupBoxb. Visual Basic identifiers ignore case, so the mixed casing
        ' of the box names in these blocks (b, E, F, i and so on) still resolves to one member
        ' each, and SenderGroupBoxE and SenderGroupBoxe name the same control.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30cLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxb.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("directory.example")
        End Try
        ' CATB30d fills SenderGroupBoxc, and the loop, trimming and fallback match the first
        ' block.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30dLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxc.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("directory.example")
        End Try
        ' CATB30e fills SenderGroupBoxd. Because the blocks run in sequence, this list is filled
        ' only after the four above have finished or failed.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30eLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxd.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("directory.example")
        End Try
        ' CATB30f fills SenderGroupBoxE, whose count later goes to PiclistboxLbQtye.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30fLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxE.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("directory.example")
        End Try
        ' CATB30g fills SenderGroupBoxF.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30gLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxF.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("directory.example")
        End Try
        ' CATB30h fills SenderGroupBoxG.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30hLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxG.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("directory.example")
        End Try
        ' CATB30i fills SenderGroupBoxH.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30iLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxH.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("directory.example")
        End Try
        ' CATB30j fills SenderGroupBoxi.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30jLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxi.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("directory.example")
        End Try
        ' CATB30k fills SenderGroupBoxj.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30kLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxj.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("directory.example")
        End Try
        ' CATB30l fills SenderGroupBoxk.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30lLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxk.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("directory.example")
        End Try
        ' CATB30m fills SenderGroupBoxl.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30mLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxl.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("directory.example")
        End Try
        ' CATB30n fills SenderGroupBoxm.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30nLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxm.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("directory.example")
        End Try
        ' CATB30o fills SenderGroupBoxn.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30oLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxn.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("directory.example")
        End Try
        ' CATB30p fills SenderGroupBoxo.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30pLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxo.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("directory.example")
        End Try
        ' CATB30q fills SenderGroupBoxp.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30qLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxp.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("directory.example")
        End Try
        ' CATB30r fills SenderGroupBoxq.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30rLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxq.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("directory.example")
        End Try
        ' CATB30s fills SenderGroupBoxr.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30sLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxr.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("directory.example")
        End Try
        ' In the last download block, CATB30t fills SenderGroupBoxs. When it ends, each of the
        ' twenty lists has either received its file's lines or its fallback entry.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATB30/CATB30tLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(reader)
                        While Not sr.EndOfStream
                            Dim subString As String = sr.ReadLine.Trim()
                            If skipBlankLines Then
                                If subString <> "" Then PlayerControl.SenderGroupBoxs.Items.Add(subString)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(subString)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The counts below are written only after this Catch, so they include this fallback
            ' entry when the last file fails.
            PlayerControl.SenderGroupBoxs.Items.Add("directory.example")
        End Try
        ' Scan's label shows the count of Scan.TransferGroupBox, a list this method does not fill,
        ' so it reflects whatever other code placed there.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Each Items.Count is an Integer converted implicitly to text, so 12 items show as "12".
        ' The counts include fallback entries and any items present before the call, not just
        ' lines from this run.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here each label pairs with the box of the same letter, so the label letters trail
        ' the file suffixes by one. For example, PiclistboxLbQtyA shows the number of lines taken
        ' from CATB30b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye and SenderGroupBoxE differ only in case, which Visual Basic ignores
        ' when matching names.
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
        ' The last label, PiclistboxLbQtys, shows the count for SenderGroupBoxs, which was filled
        ' from CATB30t.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
End Class

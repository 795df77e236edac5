' Downloads twenty line-based text files over HTTPS, one after another, and appends each trimmed
' line as an item to a matching list control on the PlayerControl form. It then writes every
' list's item count into a label. Each download sits in its own Try block, so a failed request or
' read affects only its own list, which receives the single fallback item "links.example", and the
' method moves on to the next file. The count labels are set only after all twenty blocks finish,
' so they reflect fetched lines, fallback items and anything the lists already held. Option
' Compare Text makes the string comparisons below case-insensitive.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits Form


    ''' <summary>
    ''' Works entirely through side effects on the default instances of the PlayerControl and Scan
    ''' forms; referring to My.Forms.X creates that form's default instance if it does not exist
    ''' yet. The file addresses and target controls are fixed in the body. Each file maps to the
    ''' control whose letter is one step behind it: CAT7LINKS to SenderListBox, CAT7bLINKS to
    ''' SenderGroupBoxA, CAT7cLINKS to SenderGroupBoxb, and so on up to CAT7tLINKS to
    ''' SenderGroupBoxs. Nothing clears the lists first, so a second call appends another copy of
    ''' every line after the first. skipBlankLines defaults to False, which keeps empty lines as
    ''' empty items.
    ''' </summary>
    Sub ReturnTextFromURLCat7(ByVal url As String, Optional skipBlankLines As Boolean = False)
        'CAT7
        Try
            ' Create only builds the request object from the address and picks the HTTP
            ' implementation from the https scheme; nothing goes over the network until
            ' GetResponse is called.
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7LINKS.txt")
            ' GetResponse blocks the calling thread until the server answers. It throws a
            ' WebException on a failed connection or on an error status such as 404 or 500, which
            ' sends control straight to the Catch, so this list gets only the fallback item. If
            ' the response were not an HttpWebResponse, the DirectCast would throw an
            ' InvalidCastException, which the same Catch handles.
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                ' The nested Using blocks dispose the reader, the stream and the response in
                ' reverse order when the loop ends or an exception escapes, so each connection is
                ' released before the next file is requested.
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    ' A StreamReader built from just a stream decodes as UTF-8 and switches
                    ' encoding if the data starts with a byte order mark.
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        ' EndOfStream is True at the end of the stream, so an empty file adds
                        ' nothing, and its count later shows 0.
                        While Not sr.EndOfStream
                            ' ReadLine treats "\n", "\r" and "\r\n" alike as line ends, so the
                            ' split does not depend on how the file was saved. Trim then removes
                            ' leading and trailing white space, which turns a line of only spaces
                            ' or tabs into an empty string.
                            Dim elem As String = sr.ReadLine().Trim()
                            ' Worked example: for the lines "alpha", "   " and " beta ", True adds
                            ' "alpha" and "beta" (count 2). False adds "alpha", an empty item and
                            ' "beta" (count 3). A newline after the last line does not make
                            ' ReadLine return an extra empty line, so a trailing newline adds no
                            ' item either way.
                            If skipBlankLines Then
                                ' Because Trim has already run, this test is true only when the
                                ' line has at least one non-white-space character.
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderListBox.Items.Add(elem)
                                End If
                            Else
                                ' With the flag off, every line is added, empty ones included, so
                                ' empty items take up rows in the list and count toward its
                                ' quantity label.
                                My.Forms.PlayerControl.SenderListBox.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception in this block ends up here, whether it came from building the request,
            ' from the response or from partway through reading. Lines added before a mid-read
            ' failure stay in the list and the fallback item goes after them, so a partial list
            ' ends with "links.example".
            My.Forms.PlayerControl.SenderListBox.Items.Add("links.example")
        End Try
        ' CAT7bLINKS fills SenderGroupBoxA. This block starts only after the previous one has
        ' completed or failed, so the files are fetched strictly in sequence and the total wait is
        ' the sum of all twenty requests.
        Try
            ' Each block declares its own request, response, stream and reader inside its Try, so
            ' the repeated names never clash across blocks.
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7bLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxA.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxA.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' As with the first list, a failure here leaves SenderGroupBoxA with whatever it
            ' already had plus one "links.example" item.
            My.Forms.PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try
        ' CAT7cLINKS fills SenderGroupBoxb. It runs even if both earlier files failed, because
        ' each Try catches its own exceptions and never exits the method.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7cLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxb.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxb.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try
        ' CAT7dLINKS fills SenderGroupBoxc. Lines keep their file order as items, and a line that
        ' appears twice in the file is added twice, because nothing checks for duplicates.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7dLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxc.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxc.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try
        ' CAT7eLINKS fills SenderGroupBoxd.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7eLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxd.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxd.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try
        ' CAT7fLINKS fills SenderGroupBoxE. Visual Basic identifiers ignore case, so
        ' SenderGroupBoxE and the label PiclistboxLbQtye below refer to the members however they
        ' are capitalised.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7fLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxE.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxE.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try
        ' CAT7gLINKS fills SenderGroupBoxF.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7gLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxF.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxF.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try
        ' CAT7hLINKS fills SenderGroupBoxG.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7hLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxG.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxG.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try
        ' CAT7iLINKS fills SenderGroupBoxH.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7iLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxH.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxH.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try
        ' CAT7jLINKS fills SenderGroupBoxi. The file letter stays one ahead of the control letter
        ' here as well, so changing a file address means checking the control named in the same
        ' block.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7jLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxi.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxi.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try
        ' CAT7kLINKS fills SenderGroupBoxj.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7kLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxj.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxj.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try
        ' CAT7lLINKS fills SenderGroupBoxk.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7lLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxk.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxk.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try
        ' CAT7mLINKS fills SenderGroupBoxl.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7mLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxl.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxl.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try
        ' CAT7nLINKS fills SenderGroupBoxm.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7nLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxm.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxm.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try
        ' CAT7oLINKS fills SenderGroupBoxn.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7oLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxn.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxn.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try
        ' CAT7pLINKS fills SenderGroupBoxo.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7pLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxo.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxo.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try
        ' CAT7qLINKS fills SenderGroupBoxp.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7qLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxp.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxp.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try
        ' CAT7rLINKS fills SenderGroupBoxq.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7rLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxq.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxq.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try
        ' CAT7sLINKS fills SenderGroupBoxr.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7sLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxr.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxr.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            My.Forms.PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try
        ' CAT7tLINKS fills SenderGroupBoxs, the last list. Its block must stay before the count
        ' labels below, or its label would show the count from before the download.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7tLINKS.txt")
            Using responseReader As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using sourceStream As Stream = responseReader.GetResponseStream()
                    Using sr As StreamReader = New StreamReader(sourceStream)
                        While Not sr.EndOfStream
                            Dim elem As String = sr.ReadLine().Trim()
                            If skipBlankLines Then
                                If elem <> "" Then
                                    My.Forms.PlayerControl.SenderGroupBoxs.Items.Add(elem)
                                End If
                            Else
                                My.Forms.PlayerControl.SenderGroupBoxs.Items.Add(elem)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' After this fallback the method always reaches the label updates, because every one
            ' of the twenty blocks absorbs its own exceptions.
            My.Forms.PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try
        ' TransferGroupBox on the Scan form is not filled by this method, so its label shows
        ' whatever that list already holds, for example 0 if it is empty. CType of an Integer to
        ' String gives plain decimal digits, so a count of 12 becomes "12".
        My.Forms.Scan.TransferPiclistboxLbQty.Text = CType(My.Forms.Scan.TransferGroupBox.Items.Count, String)
        ' Example: a CAT7LINKS file of five lines with one blank gives 4 when skipBlankLines is
        ' True and 5 when it is False. A failed fetch into an empty SenderListBox gives 1, because
        ' the fallback item is counted like any other.
        My.Forms.PlayerControl.PiclistboxLbQty1.Text = CType(My.Forms.PlayerControl.SenderListBox.Items.Count, String)
        ' From here on, each label's letter matches its list's letter (A with A, b with b), unlike
        ' the file letters, which run one ahead.
        My.Forms.PlayerControl.PiclistboxLbQtyA.Text = CType(My.Forms.PlayerControl.SenderGroupBoxA.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyb.Text = CType(My.Forms.PlayerControl.SenderGroupBoxb.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyc.Text = CType(My.Forms.PlayerControl.SenderGroupBoxc.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyd.Text = CType(My.Forms.PlayerControl.SenderGroupBoxd.Items.Count, String)
        ' Because identifiers ignore case, PiclistboxLbQtye is the label for SenderGroupBoxE,
        ' filled from CAT7fLINKS.
        My.Forms.PlayerControl.PiclistboxLbQtye.Text = CType(My.Forms.PlayerControl.SenderGroupBoxE.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyf.Text = CType(My.Forms.PlayerControl.SenderGroupBoxF.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyg.Text = CType(My.Forms.PlayerControl.SenderGroupBoxG.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyh.Text = CType(My.Forms.PlayerControl.SenderGroupBoxH.Items.Count, String)
        ' PiclistboxLbQtyi shows the count for SenderGroupBoxi, filled from CAT7jLINKS.
        My.Forms.PlayerControl.PiclistboxLbQtyi.Text = CType(My.Forms.PlayerControl.SenderGroupBoxi.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyj.Text = CType(My.Forms.PlayerControl.SenderGroupBoxj.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyk.Text = CType(My.Forms.PlayerControl.SenderGroupBoxk.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyl.Text = CType(My.Forms.PlayerControl.SenderGroupBoxl.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtym.Text = CType(My.Forms.PlayerControl.SenderGroupBoxm.Items.Count, String)
        ' PiclistboxLbQtyn shows the count for SenderGroupBoxn, filled from CAT7oLINKS.
        My.Forms.PlayerControl.PiclistboxLbQtyn.Text = CType(My.Forms.PlayerControl.SenderGroupBoxn.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyo.Text = CType(My.Forms.PlayerControl.SenderGroupBoxo.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyp.Text = CType(My.Forms.PlayerControl.SenderGroupBoxp.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyq.Text = CType(My.Forms.PlayerControl.SenderGroupBoxq.Items.Count, String)
        My.Forms.PlayerControl.PiclistboxLbQtyr.Text = CType(My.Forms.PlayerControl.SenderGroupBoxr.Items.Count, String)
        ' The counts are read once, here, so items added to or removed from any list later are not
        ' reflected in these labels unless other code sets them again.
        My.Forms.PlayerControl.PiclistboxLbQtys.Text = CType(My.Forms.PlayerControl.SenderGroupBoxs.Items.Count, String)
    End Sub

End Class

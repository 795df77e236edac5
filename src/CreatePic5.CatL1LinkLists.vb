Option Compare Text
Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills twenty list boxes in a fixed order, each from its own fixed https address, and then
    ''' writes every list's item count to its label. Lines are appended to whatever the lists
    ''' already hold, and nothing here clears them, so calling this again adds a second copy of each
    ''' line. When skipBlankLines is True, lines that are empty after trimming are left out.
    ''' Otherwise they are added as empty items and are included in the counts.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL1(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' ====This segment reads in file from URL

        Try
            ' GetResponse throws a WebException when the server answers with an error status such
            ' as 404, or when the host can't be reached. Either way, control jumps to the Catch
            ' below and this list gets the fallback entry instead of file content.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATLINKS1.txt")
            ' Assigning the result of GetResponse to an HttpWebResponse relies on implicit
            ' narrowing, which is allowed because Option Strict is not turned on. The Using blocks
            ' close the response, the stream and the reader even when a read throws partway
            ' through.
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    ' With no encoding given, StreamReader decodes as UTF-8 and switches encoding
                    ' if the file starts with a byte order mark.
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            ' A line of only spaces or tabs trims to a zero-length string, so it
                            ' is treated like an empty line. Option Compare Text does not change
                            ' the result of comparing against an empty string.
                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    ' Lines are added as they are read, not after the whole file
                                    ' arrives. If the connection drops midway, the lines already
                                    ' added stay in the list, and the fallback entry is appended
                                    ' after them.
                                    PlayerControl.SenderListBox.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderListBox.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' Catches every exception from this block, not only network errors. The fallback is
            ' the only entry added when the download fails before any line is read. An empty file
            ' that downloads without error adds nothing, so that list stays as it was and shows a
            ' count of 0 if it started empty. This first list uses a different fallback entry from
            ' the nineteen lettered lists below.
            PlayerControl.SenderListBox.Items.Add("sesamestreet.org")

        End Try

        ' Each download has its own Try, so one failed file does not stop the remaining lists from
        ' loading. The requests run one after another, and each GetResponse waits for its server,
        ' so the total time is the sum of all twenty waits.
        Try
            ' File letters run one ahead of list letters. For example, CATL1bLINKS fills
            ' SenderGroupBoxA and CATL1cLINKS fills SenderGroupBoxb. Keep each address paired with
            ' its list when editing a block.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1bLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    ' Same rule as the first list: items go in as each line is
                                    ' read, so a partial file still leaves its lines here.
                                    PlayerControl.SenderGroupBoxA.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxA.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' All nineteen lettered lists share this fallback entry, and each one counts as an
            ' item in its label.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")

        End Try

        Try
            ' File letter c feeds list letter b, following the one-ahead pairing.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1cLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxb.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxb.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1dLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxc.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxc.Items.Add("links.example")

        End Try

        Try
            ' File letter e feeds SenderGroupBoxd.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1eLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxd.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxd.Items.Add("links.example")

        End Try

        Try
            ' File letter f feeds SenderGroupBoxE. Identifier case does not matter in Visual
            ' Basic, so the mixed capitals in the list names have no effect.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1fLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxE.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxE.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1gLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxF.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxF.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1hLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxG.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxG.Items.Add("links.example")

        End Try

        Try
            ' File letter i feeds SenderGroupBoxH.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1iLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxH.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxH.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1jLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxi.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxi.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1kLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxj.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxj.Items.Add("links.example")

        End Try

        Try
            ' File letter l feeds SenderGroupBoxk.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1lLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxk.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxk.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1mLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxl.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxl.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1nLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxm.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxm.Items.Add("links.example")

        End Try

        Try
            ' File letter o feeds SenderGroupBoxn.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1oLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxn.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxn.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1pLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxo.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxo.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1qLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxp.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxp.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1rLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxq.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxq.Items.Add("links.example")

        End Try

        Try
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1sLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxr.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxr.Items.Add("links.example")

        End Try

        Try
            ' The last file, letter t, feeds SenderGroupBoxs, the last of the nineteen lettered
            ' lists.
            Dim request As WebRequest = WebRequest.Create("https://links.example/browse/CATEGORIES/CATL1/CATL1tLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)

                        ' Read the source text file one line at a time.
                        While Not reader.EndOfStream

                            ' The Trim() method removes spaces at both ends
                            ' of the line just read from the file stream.
                            Dim textLine As String = reader.ReadLine().Trim

                            If skipBlankLines Then

                                ' Add this line to the list box if it's not zero length.
                                If textLine <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(textLine)
                                End If

                            Else

                                ' Add every line to the list box.
                                PlayerControl.SenderGroupBoxs.Items.Add(textLine)

                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxs.Items.Add("links.example")

        End Try

        ' This label shows the count of Scan.TransferGroupBox, a list this method does not add to.
        ' It is refreshed here together with the others.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts are read only after all twenty blocks have finished, so each one includes
        ' fallback entries and, when skipBlankLines is False, empty items. The Integer count is
        ' turned into label text by implicit conversion, which is allowed because Option Strict is
        ' not on. For example, a failed download into an empty list shows 1, not 0.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Label letters follow the list letters, not the file letters. PiclistboxLbQtyA shows
        ' SenderGroupBoxA, which was filled from CATL1bLINKS.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The lowercase e in the label name and the uppercase E in the list name refer to the
        ' intended controls, because Visual Basic identifiers are not case-sensitive.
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
        ' The last label reports the list filled from CATL1tLINKS.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub
End Class

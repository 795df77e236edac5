' Downloads twenty fixed text resources over HTTPS one after another and appends their lines as
' items to twenty list controls on PlayerControl, then writes each list's item count into a
' matching label. Each download sits in its own Try block. A failure adds one placeholder item to
' that block's list, and control moves on to the next download. The lists are appended to and
' never cleared here, so the counts written at the end include whatever the lists held before the
' call. Option Compare Text makes string comparisons in this file ignore case, which has no effect
' on the blank-line test.
Option Compare Text
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Net
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the calling thread and returns only after all twenty requests have finished or
    ''' failed, so the caller waits for the sum of their times. Each GetResponse can wait up to the
    ''' request's default timeout of 100 seconds. skipBlankLines applies to every block alike: True
    ''' drops lines that are empty after trimming, and False keeps them as empty items. The method
    ''' returns nothing; its results are the appended list items and the label texts.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB29(url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' The Try wraps request creation, the response and the whole read loop, so any exception
        ' among them goes to the Catch. Items added before a failure are kept. If three lines are
        ' read and the connection then breaks, the list gains those three items followed by the
        ' placeholder, four in all.
        Try
            ' For an https address WebRequest.Create returns an HTTP request object, and nothing
            ' goes over the network until GetResponse is called.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29LINKS.txt")
            ' GetResponse throws a WebException when the server answers with an error status such
            ' as 404, so a missing resource takes the same placeholder path as a network failure.
            ' The CType succeeds because an HTTP request yields an HTTP response.
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                ' The stream delivers only the response body; the loop below reads it to its end
                ' and does not consult any length header.
                Using dataStream As Stream = response.GetResponseStream()
                    ' A StreamReader with no encoding argument reads UTF-8 and switches encoding
                    ' if the data starts with a byte order mark. The three Using blocks dispose
                    ' reader, stream and response, inner first, which releases the connection
                    ' before the next block opens its own.
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            ' The loop stops when EndOfStream is True. A file that ends in a line
                            ' break therefore adds no extra empty entry. An empty file adds
                            ' nothing to its list, not even the placeholder, and its count shows 0
                            ' unless the list already held items.
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                ' Trim has already run, so a line holding only spaces or tabs
                                ' counts as blank and is dropped, while "  item  " is added as
                                ' "item".
                                If lineData <> "" Then PlayerControl.SenderListBox.Items.Add(lineData)
                            Else
                                ' With skipping off, every line read becomes one item, blank or
                                ' not. Content "a", "", "b" on three lines gives three items here
                                ' and two when skipping.
                                PlayerControl.SenderListBox.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The placeholder is added once per failed block and counts as an item in the label
            ' written at the end, so a list that was empty and whose download failed shows 1.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try

        ' The second download runs whether or not the first one failed. From here on, each
        ' resource name carries a letter one step after the letter of the control it feeds. The
        ' resource ending in b fills SenderGroupBoxA, and the one ending in t fills
        ' SenderGroupBoxs.
        Try
            ' This request is built fresh and shares nothing with the first block except the
            ' skipBlankLines argument.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29bLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    ' ReadLine treats a line feed, a carriage return or the pair of both as a line
                    ' break, so the resource gives the same items whichever line ending style it
                    ' uses.
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            ' The loop tests EndOfStream before each ReadLine, so ReadLine is
                            ' never reached at end of data here and Trim always gets a real
                            ' string.
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                ' Items are appended in the order the lines are read, one Add per
                                ' line.
                                If lineData <> "" Then PlayerControl.SenderGroupBoxA.Items.Add(lineData)
                            Else
                                ' Duplicates are not filtered: a line that appears twice becomes
                                ' two items, and calling the method a second time adds every line
                                ' again.
                                PlayerControl.SenderGroupBoxA.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A failure here affects only SenderGroupBoxA. The first block's items, or its
            ' placeholder, are already in place, and later blocks still run.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try
        ' The third download feeds SenderGroupBoxb. Visual Basic identifiers ignore case, so the
        ' mix of upper and lower case in these control names (A, b, c, d, E, F and so on) makes no
        ' difference to which control is reached.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29cLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            ' Trim removes whitespace at both ends, including tabs and other
                            ' Unicode spaces, but leaves spaces inside the line untouched.
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxb.Items.Add(lineData)
                            Else
                                ' An empty item kept here shows as a blank row and is counted like
                                ' any other.
                                PlayerControl.SenderGroupBoxb.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Each block makes one attempt; its Catch adds the placeholder for SenderGroupBoxb
            ' only.
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try
        ' The fourth download feeds SenderGroupBoxc. Every block repeats the same read logic, so a
        ' change to trimming or skipping must be made in each block to keep the twenty lists
        ' consistent.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29dLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxc.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The placeholder text is the same for every list, so a list cannot show which block
            ' failed beyond being the one that holds it.
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try
        ' The fifth download feeds SenderGroupBoxd from the resource ending in e.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29eLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxd.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A failure here still leaves SenderGroupBoxd's label updated at the end, counting
            ' this placeholder.
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try
        ' The sixth download feeds SenderGroupBoxE, whose count ends up in PiclistboxLbQtye.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29fLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxE.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try
        ' The seventh download feeds SenderGroupBoxF from the resource ending in g.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29gLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxF.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try
        ' The eighth download feeds SenderGroupBoxG from the resource ending in h.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29hLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxG.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try
        ' The ninth download feeds SenderGroupBoxH from the resource ending in i.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29iLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxH.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try
        ' The tenth download feeds SenderGroupBoxi from the resource ending in j.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29jLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxi.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try
        ' The eleventh download feeds SenderGroupBoxj from the resource ending in k.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29kLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxj.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try
        ' The twelfth download feeds SenderGroupBoxk from the resource ending in l.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29lLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxk.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try
        ' The thirteenth download feeds SenderGroupBoxl from the resource ending in m.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29mLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxl.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try
        ' The fourteenth download feeds SenderGroupBoxm from the resource ending in n.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29nLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxm.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try
        ' The fifteenth download feeds SenderGroupBoxn from the resource ending in o.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29oLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxn.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try
        ' The sixteenth download feeds SenderGroupBoxo from the resource ending in p.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29pLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxo.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try
        ' The seventeenth download feeds SenderGroupBoxp from the resource ending in q.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29qLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxp.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try
        ' The eighteenth download feeds SenderGroupBoxq from the resource ending in r.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29rLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxq.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try
        ' The nineteenth download feeds SenderGroupBoxr from the resource ending in s.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29sLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxr.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try
        ' The last download feeds SenderGroupBoxs from the resource ending in t. After its Catch
        ' the method goes straight to the count labels, so the counts are read only once every
        ' block has finished.
        Try
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/CATEGORIES/CATB29/CATB29tLINKS.txt")
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' read all lines in the text file
                        While Not reader.EndOfStream
                            Dim lineData As String = reader.ReadLine().Trim()

                            ' add also the blank lines? 
                            If skipBlankLines Then
                                If lineData <> "" Then PlayerControl.SenderGroupBoxs.Items.Add(lineData)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(lineData)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Even when this final block fails, the label updates below still run, because the
            ' exception is handled here.
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try

        ' This method adds nothing to Scan.TransferGroupBox, so this line only refreshes its label
        ' with whatever count that list holds at this moment.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Count is an Integer and Text is a String; the assignment converts it implicitly, so 12
        ' items shows as "12". The count includes blank items and placeholders alike.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' PiclistboxLbQtyA shows the count of the list fed by the resource ending in b, matching
        ' the one-letter shift used by the downloads.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Label e pairs with box E; the pairing follows the letter, not its case.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        ' Label l pairs with box l, which the resource ending in m fills.
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' For the last pair, a list that held 5 items before the call and then received 7 lines
        ' without failure shows 12.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

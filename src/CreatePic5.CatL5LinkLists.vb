' Downloads twenty plain-text link lists over HTTPS, one after another, and loads each list's
' lines into its own list control on PlayerControl. One list fills SenderListBox and the other
' nineteen fill SenderGroupBoxA through SenderGroupBoxs. Each download has its own Try block, so a
' failed request adds one fixed placeholder entry to its own control and the next request still
' runs. After all twenty requests finish, the method writes the item count of every control into
' its matching quantity label. Option Compare Text makes this file's string comparisons
' culture-aware and case-insensitive, which does not change the test against the empty string.
Option Compare Text

Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Net
Imports System.Timers
Imports System.Timers.Timer



Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the PlayerControl lists by making twenty blocking GetResponse calls in a fixed order,
    ''' then refreshes the count labels. The calls are synchronous, so the method does not return
    ''' until every request has either finished or thrown. Nothing clears the controls first, so a
    ''' second call appends to what is already there. When skipBlankLines is True, empty lines are
    ''' dropped; by default they are kept as empty items.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL5(url As String, Optional skipBlankLines As Boolean = False)

        ' Any exception in the request, the response or the read goes to this block's Catch, which
        ' adds one placeholder item. Lines added before the failure stay in the list.
        Try


            ' The response body is treated as one entry per line and goes into SenderListBox, the
            ' only target outside the lettered group boxes.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL5/CATLINKS5.txt")
            ' GetResponse throws a WebException for error status codes such as 404 or 500, so
            ' those cases reach the Catch instead of producing an empty list. An HTTPS address
            ' yields an HttpWebResponse, which the DirectCast relies on.
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    ' StreamReader uses UTF-8 by default and switches encoding if it detects a
                    ' byte order mark. When the Using blocks end, the reader, the stream and the
                    ' response are disposed in reverse order, even when an exception leaves early.
                    Using reader As StreamReader = New StreamReader(dataStream)


                        ' An empty response body is already at EndOfStream, so the loop adds
                        ' nothing and the list gets no placeholder either.
                        While Not reader.EndOfStream
                            ' Trim removes surrounding whitespace, so "  site.example  " is stored
                            ' as "site.example", and a line of only spaces becomes "" and counts
                            ' as blank below.
                            Dim line As String = reader.ReadLine().Trim()
                            ' With skipBlankLines True, a body of "a", "", "b" adds two items.
                            ' With False, it adds three, the middle one empty.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' The empty items kept on this path still count toward the
                                ' quantity label.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The SenderListBox fallback is a single host name that differs from the one the
            ' lettered boxes use. A failure partway through reading leaves the lines already read
            ' and then adds this entry after them.
            PlayerControl.SenderListBox.Items.Add("expedia.com")
        End Try
Restart1:
        ' Each block is independent, so a failure in the SenderListBox download does not stop the
        ' group-box downloads.
        Try


            ' The letter in each requested list name runs one step ahead of its target box: the
            ' "b" list fills SenderGroupBoxA, the "c" list fills SenderGroupBoxb, and so on up to
            ' the "t" list for SenderGroupBoxs.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4bLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' Both Add calls in a block and its Catch must name the same
                                    ' control; otherwise a list's lines and its placeholder end up
                                    ' in different boxes.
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
            ' Every lettered group box uses this same placeholder host when its download fails, so
            ' a box holding exactly this one entry usually means its request did not succeed.
            PlayerControl.SenderGroupBoxA.Items.Add("links-portal.example")
        End Try
Restart2:
        Try


            ' This block follows the same pattern as the one above and targets SenderGroupBoxb. To
            ' add a list, you repeat the request, the read loop and the Catch as a unit.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4cLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxb.Items.Add("links-portal.example")
        End Try

Restart3:
        Try


            ' This block targets SenderGroupBoxc. Because the requests are sequential, a slow
            ' server here also delays every box filled after this one.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4dLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxc.Items.Add("links-portal.example")
        End Try

Restart4:
        Try


            ' This block targets SenderGroupBoxd. The requests run strictly in source order, so
            ' the boxes fill in that order too.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4eLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxd.Items.Add("links-portal.example")
        End Try
Restart5:
        Try

            ' This block targets SenderGroupBoxE. Visual Basic identifiers are not case-sensitive,
            ' so the mixed capitals among the box names (E, F, G, H beside b, c, d, i) all resolve
            ' to their controls no matter how they are cased.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4fLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxE.Items.Add("links-portal.example")
        End Try

Restart6:
        Try


            ' This block targets SenderGroupBoxF. No timeout is set, so each request uses the
            ' default HttpWebRequest timeout of 100 seconds, and the worst case for the whole
            ' method is about twenty times that.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4gLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxF.Items.Add("links-portal.example")
        End Try


Restart7:
        Try


            ' This block targets SenderGroupBoxG. Line order in the downloaded text is kept,
            ' because each line is appended as it is read.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4hLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxG.Items.Add("links-portal.example")
        End Try

Restart8:
        Try


            ' This block targets SenderGroupBoxH. Duplicate lines in the text are not filtered, so
            ' each one becomes a separate item and adds to the count.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4iLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxH.Items.Add("links-portal.example")
        End Try
Restart9:
        Try


            ' This block targets SenderGroupBoxi. Its request name carries "j", one letter ahead
            ' of the box.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4jLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxi.Items.Add("links-portal.example")
        End Try
Restart10:
        Try


            ' This block targets SenderGroupBoxj. A failure here only adds the placeholder to this
            ' box; the boxes already filled keep their content.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4kLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxj.Items.Add("links-portal.example")
        End Try

Restart11:
        Try


            ' This block targets SenderGroupBoxk, using the "l" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4lLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxk.Items.Add("links-portal.example")
        End Try
Restart12:
        Try


            ' This block targets SenderGroupBoxl, using the "m" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4mLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxl.Items.Add("links-portal.example")
        End Try
Restart13:
        Try


            ' This block targets SenderGroupBoxm, using the "n" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4nLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxm.Items.Add("links-portal.example")
        End Try
Restart14:
        Try


            ' This block targets SenderGroupBoxn, using the "o" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4oLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxn.Items.Add("links-portal.example")
        End Try
Restart15:
        Try


            ' This block targets SenderGroupBoxo, using the "p" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4pLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxo.Items.Add("links-portal.example")
        End Try
Restart16:
        Try


            ' This block targets SenderGroupBoxp, using the "q" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4qLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxp.Items.Add("links-portal.example")
        End Try
Restart17:
        Try

            ' This block targets SenderGroupBoxq, using the "r" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4rLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxq.Items.Add("links-portal.example")
        End Try

Restart18:
        Try


            ' This block targets SenderGroupBoxr, using the "s" list.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4sLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            PlayerControl.SenderGroupBoxr.Items.Add("links-portal.example")
        End Try

Restart19:
        Try


            ' This is the last download. It fills SenderGroupBoxs from the "t" list, after which
            ' every box holds either downloaded lines or a placeholder.
            Dim request As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4tLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)


                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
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
            ' When this Catch runs, the label update below still runs, because the Catch does not
            ' leave the method.
            PlayerControl.SenderGroupBoxs.Items.Add("links-portal.example")
        End Try
Jumper1:
        ' This method never adds to Scan.TransferGroupBox, so this label shows whatever that box
        ' held when the method reached this point.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Items.Count is an Integer, and assigning it to Text gives its decimal form; for example,
        ' 12 items shows "12". A failed download shows "1" for its placeholder, and an empty body
        ' shows "0".
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' Each label letter matches the box it reports on, not the letter in the downloaded list's
        ' name. PiclistboxLbQtye reads SenderGroupBoxE, because case does not matter in these
        ' names.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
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
        ' The counts are read only after all twenty downloads finish, so each label reflects the
        ' box's full total, including items from any earlier calls.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

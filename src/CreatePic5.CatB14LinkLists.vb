' Fills twenty list boxes on PlayerControl with trimmed text lines downloaded from twenty fixed
' web addresses, one file per box, and then writes each box's item count into a matching label.
' ReturnTextFromURLCatB14 runs the downloads one after another on the calling thread, each in its
' own Try block, so a failure adds one fallback entry to that box and the next block still runs.
' Lines are appended to whatever the boxes already hold, so the Items collections are the shared
' state and the counts reflect everything in them. The label refresh at the end depends on all
' twenty blocks having finished, so it must stay last. Option Compare Text makes string
' comparisons in this file, such as the blank-line test, use case-insensitive text comparison.
Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every block follows the same steps: create a request, wait in GetResponse, read the body to
    ''' the end adding one item per line, or on any exception add one fallback entry. GetResponse is
    ''' synchronous, so the total run time is the sum of twenty round trips, and a form that calls
    ''' this on its UI thread cannot repaint until all of them are done. skipBlankLines only decides
    ''' whether lines that are empty after trimming are dropped (True) or added as empty items
    ''' (False, the default).
    ''' </summary>
    Public Sub ReturnTextFromURLCatB14(url As String, Optional skipBlankLines As Boolean = False)

        '***CATEGORY B14***

        '***Start***
        Try

            ' Each block has its own request, response and reader variables, so a block can be
            ' removed or reordered without touching the others.
            Dim requestTB14 As System.Net.WebRequest
            ' Create only builds the request object from the https scheme; nothing is sent until
            ' GetResponse is called below.
            requestTB14 = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14LINKS.txt")

            ' GetResponse waits for the server's reply. An unreachable host or an error status
            ' such as 404 raises WebException, which the Catch below turns into the single
            ' fallback entry. No Timeout is set here, so each request uses the library default.
            Using respTB14 As System.Net.HttpWebResponse = requestTB14.GetResponse()
                Using stream As System.IO.Stream = respTB14.GetResponseStream
                    ' A StreamReader built without an encoding reads UTF-8 by default and switches
                    ' encoding if the file starts with a byte-order mark.
                    Using readerTB14 As New System.IO.StreamReader(stream)

                        ' EndOfStream is True only when no character is left. Since EndOfStream is
                        ' False inside the loop, ReadLine always has text to return and is never
                        ' Nothing. An empty file adds no items and raises no exception, so its box
                        ' gets no fallback entry either.
                        While Not readerTB14.EndOfStream
                            ' ReadLine ends a line at LF, CR or CRLF and drops the terminator;
                            ' Trim then strips leading and trailing white space. For example "
                            ' abc  " is added as "abc", and a line of only spaces or tabs becomes
                            ' an empty string.
                            Dim lineTB14 As String = readerTB14.ReadLine.Trim()
                            ' Worked case: a file with three text lines and one blank line adds 4
                            ' items when skipBlankLines is False and 3 when it is True.
                            If skipBlankLines Then
                                If lineTB14 <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(lineTB14)
                                End If

                            Else
                                ' Lines are added in file order with no duplicate check, so a line
                                ' that appears twice in the file shows twice in the box.
                                PlayerControl.SenderListBox.Items.Add(lineTB14)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            ' Catches every exception from the request, the response or the reading. Lines added
            ' before the failure stay in the box, so a connection dropped after three lines leaves
            ' 4 items: the 3 lines plus this entry. The Using blocks have already disposed the
            ' reader, stream and response by the time this line runs.
            PlayerControl.SenderListBox.Items.Add("linklist.example")
        End Try

        '***START***

        Try

            Dim requestTB14b As System.Net.WebRequest
            ' File letters run one ahead of box letters: CATB14bLINKS.txt fills SenderGroupBoxA,
            ' CATB14cLINKS.txt fills SenderGroupBoxb, and so on, while the unlettered file above
            ' fills SenderListBox.
            requestTB14b = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14bLINKS.txt")

            Using respTB14b As System.Net.HttpWebResponse = requestTB14b.GetResponse()
                Using stream As System.IO.Stream = respTB14b.GetResponseStream
                    Using readerTB14b As New System.IO.StreamReader(stream)

                        While Not readerTB14b.EndOfStream
                            Dim lineTB14b As String = readerTB14b.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14b <> "" Then
                                    ' The box is never cleared before these adds, so calling the
                                    ' method twice with the same 5-line file leaves 10 items, and
                                    ' the label at the end shows 10.
                                    PlayerControl.SenderGroupBoxA.Items.Add(lineTB14b)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(lineTB14b)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            ' Every block uses the same fallback string. A box whose download failed therefore
            ' holds exactly one entry, and its count alone cannot tell it apart from a file that
            ' held a single line.
            PlayerControl.SenderGroupBoxA.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14c As System.Net.WebRequest
            requestTB14c = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14cLINKS.txt")

            Using respTB14c As System.Net.HttpWebResponse = requestTB14c.GetResponse()
                Using stream As System.IO.Stream = respTB14c.GetResponseStream
                    Using readerTB14c As New System.IO.StreamReader(stream)

                        While Not readerTB14c.EndOfStream
                            Dim lineTB14c As String = readerTB14c.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14c <> "" Then
                                    ' Visual Basic identifiers ignore case, so SenderGroupBoxb
                                    ' here and SenderGroupBoxB would name the same member; the
                                    ' mixed casing across blocks has no effect.
                                    PlayerControl.SenderGroupBoxb.Items.Add(lineTB14c)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(lineTB14c)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14d As System.Net.WebRequest
            ' Blocks run strictly in the order written, so a slow server for this file holds up
            ' every box filled after it, and no box after it changes until this request ends.
            requestTB14d = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14dLINKS.txt")

            Using respTB14d As System.Net.HttpWebResponse = requestTB14d.GetResponse()
                Using stream As System.IO.Stream = respTB14d.GetResponseStream
                    Using readerTB14d As New System.IO.StreamReader(stream)

                        While Not readerTB14d.EndOfStream
                            Dim lineTB14d As String = readerTB14d.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14d <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(lineTB14d)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(lineTB14d)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14e As System.Net.WebRequest
            requestTB14e = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14eLINKS.txt")

            Using respTB14e As System.Net.HttpWebResponse = requestTB14e.GetResponse()
                Using stream As System.IO.Stream = respTB14e.GetResponseStream
                    Using readerTB14e As New System.IO.StreamReader(stream)

                        ' EndOfStream may itself wait for more bytes from the network, so a
                        ' transfer that stalls part way blocks here rather than in GetResponse.
                        While Not readerTB14e.EndOfStream
                            Dim lineTB14e As String = readerTB14e.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14e <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(lineTB14e)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(lineTB14e)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("linklist.example")
        End Try


        '***START***
        Try

            Dim requestTB14f As System.Net.WebRequest
            requestTB14f = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14fLINKS.txt")

            ' The HTTP request follows redirects by default, so a file moved with a redirect still
            ' loads without any change here.
            Using respTB14f As System.Net.HttpWebResponse = requestTB14f.GetResponse()
                Using stream As System.IO.Stream = respTB14f.GetResponseStream
                    Using readerTB14f As New System.IO.StreamReader(stream)

                        While Not readerTB14f.EndOfStream
                            Dim lineTB14f As String = readerTB14f.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14f <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(lineTB14f)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(lineTB14f)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("linklist.example")
        End Try


        '***START***
        Try

            Dim requestTB14g As System.Net.WebRequest
            requestTB14g = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14gLINKS.txt")

            Using respTB14g As System.Net.HttpWebResponse = requestTB14g.GetResponse()
                Using stream As System.IO.Stream = respTB14g.GetResponseStream
                    Using readerTB14g As New System.IO.StreamReader(stream)

                        While Not readerTB14g.EndOfStream
                            Dim lineTB14g As String = readerTB14g.ReadLine.Trim()
                            If skipBlankLines Then
                                ' Trim treats all Unicode white space as blank, including tabs and
                                ' non-breaking spaces, so a line made only of those is skipped
                                ' when skipBlankLines is True.
                                If lineTB14g <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(lineTB14g)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(lineTB14g)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            ' Because of the fallback entry, a box whose download failed shows a count of 1 in its
            ' label rather than 0.
            PlayerControl.SenderGroupBoxF.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14h As System.Net.WebRequest
            requestTB14h = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14hLINKS.txt")

            Using respTB14h As System.Net.HttpWebResponse = requestTB14h.GetResponse()
                Using stream As System.IO.Stream = respTB14h.GetResponseStream
                    Using readerTB14h As New System.IO.StreamReader(stream)

                        While Not readerTB14h.EndOfStream
                            Dim lineTB14h As String = readerTB14h.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14h <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(lineTB14h)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(lineTB14h)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14i As System.Net.WebRequest
            ' The file ending in iLINKS.txt fills SenderGroupBoxH, keeping the one-letter offset
            ' between file and box.
            requestTB14i = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14iLINKS.txt")

            Using respTB14i As System.Net.HttpWebResponse = requestTB14i.GetResponse()
                Using stream As System.IO.Stream = respTB14i.GetResponseStream
                    Using readerTB14i As New System.IO.StreamReader(stream)

                        While Not readerTB14i.EndOfStream
                            Dim lineTB14i As String = readerTB14i.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14i <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(lineTB14i)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(lineTB14i)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14j As System.Net.WebRequest
            requestTB14j = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14jLINKS.txt")

            Using respTB14j As System.Net.HttpWebResponse = requestTB14j.GetResponse()
                Using stream As System.IO.Stream = respTB14j.GetResponseStream
                    Using readerTB14j As New System.IO.StreamReader(stream)

                        While Not readerTB14j.EndOfStream
                            Dim lineTB14j As String = readerTB14j.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14j <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(lineTB14j)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(lineTB14j)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14k As System.Net.WebRequest
            requestTB14k = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14kLINKS.txt")

            ' Disposing the response frees its connection, and because these Using blocks close
            ' before the next block starts, each request can reuse or open a connection without
            ' waiting on the previous one.
            Using respTB14k As System.Net.HttpWebResponse = requestTB14k.GetResponse()
                Using stream As System.IO.Stream = respTB14k.GetResponseStream
                    Using readerTB14k As New System.IO.StreamReader(stream)

                        While Not readerTB14k.EndOfStream
                            Dim lineTB14k As String = readerTB14k.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14k <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(lineTB14k)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(lineTB14k)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14l As System.Net.WebRequest
            requestTB14l = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14lLINKS.txt")

            Using respTB14l As System.Net.HttpWebResponse = requestTB14l.GetResponse()
                Using stream As System.IO.Stream = respTB14l.GetResponseStream
                    Using readerTB14l As New System.IO.StreamReader(stream)

                        While Not readerTB14l.EndOfStream
                            Dim lineTB14l As String = readerTB14l.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14l <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(lineTB14l)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(lineTB14l)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            ' As in every block, the Catch covers only this one file; the remaining blocks and the
            ' label refresh still run afterwards.
            PlayerControl.SenderGroupBoxk.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14m As System.Net.WebRequest
            requestTB14m = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14mLINKS.txt")

            Using respTB14m As System.Net.HttpWebResponse = requestTB14m.GetResponse()
                Using stream As System.IO.Stream = respTB14m.GetResponseStream
                    Using readerTB14m As New System.IO.StreamReader(stream)

                        While Not readerTB14m.EndOfStream
                            Dim lineTB14m As String = readerTB14m.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14m <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(lineTB14m)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(lineTB14m)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14n As System.Net.WebRequest
            ' Here the file ending in nLINKS.txt fills SenderGroupBoxm, so a change to one file
            ' affects only the box one letter before it.
            requestTB14n = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14nLINKS.txt")

            Using respTB14n As System.Net.HttpWebResponse = requestTB14n.GetResponse()
                Using stream As System.IO.Stream = respTB14n.GetResponseStream
                    Using readerTB14n As New System.IO.StreamReader(stream)

                        While Not readerTB14n.EndOfStream
                            Dim lineTB14n As String = readerTB14n.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14n <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(lineTB14n)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(lineTB14n)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14o As System.Net.WebRequest
            requestTB14o = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14oLINKS.txt")

            Using respTB14o As System.Net.HttpWebResponse = requestTB14o.GetResponse()
                Using stream As System.IO.Stream = respTB14o.GetResponseStream
                    Using readerTB14o As New System.IO.StreamReader(stream)

                        While Not readerTB14o.EndOfStream
                            Dim lineTB14o As String = readerTB14o.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14o <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(lineTB14o)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(lineTB14o)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14p As System.Net.WebRequest
            requestTB14p = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14pLINKS.txt")

            Using respTB14p As System.Net.HttpWebResponse = requestTB14p.GetResponse()
                Using stream As System.IO.Stream = respTB14p.GetResponseStream
                    Using readerTB14p As New System.IO.StreamReader(stream)

                        While Not readerTB14p.EndOfStream
                            Dim lineTB14p As String = readerTB14p.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14p <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(lineTB14p)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(lineTB14p)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14q As System.Net.WebRequest
            requestTB14q = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14qLINKS.txt")

            Using respTB14q As System.Net.HttpWebResponse = requestTB14q.GetResponse()
                Using stream As System.IO.Stream = respTB14q.GetResponseStream
                    Using readerTB14q As New System.IO.StreamReader(stream)

                        While Not readerTB14q.EndOfStream
                            Dim lineTB14q As String = readerTB14q.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14q <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(lineTB14q)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(lineTB14q)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14r As System.Net.WebRequest
            requestTB14r = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14rLINKS.txt")

            Using respTB14r As System.Net.HttpWebResponse = requestTB14r.GetResponse()
                Using stream As System.IO.Stream = respTB14r.GetResponseStream
                    Using readerTB14r As New System.IO.StreamReader(stream)

                        While Not readerTB14r.EndOfStream
                            Dim lineTB14r As String = readerTB14r.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14r <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(lineTB14r)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(lineTB14r)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14s As System.Net.WebRequest
            requestTB14s = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14sLINKS.txt")

            Using respTB14s As System.Net.HttpWebResponse = requestTB14s.GetResponse()
                Using stream As System.IO.Stream = respTB14s.GetResponseStream
                    Using readerTB14s As New System.IO.StreamReader(stream)

                        While Not readerTB14s.EndOfStream
                            Dim lineTB14s As String = readerTB14s.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14s <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(lineTB14s)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(lineTB14s)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("linklist.example")
        End Try

        '***START***
        Try

            Dim requestTB14t As System.Net.WebRequest
            ' The last file, CATB14tLINKS.txt, fills SenderGroupBoxs, the final box in the
            ' sequence.
            requestTB14t = System.Net.WebRequest.Create("https://downloads.example/CATEGORIES/CATB14/CATB14tLINKS.txt")

            Using respTB14t As System.Net.HttpWebResponse = requestTB14t.GetResponse()
                Using stream As System.IO.Stream = respTB14t.GetResponseStream
                    Using readerTB14t As New System.IO.StreamReader(stream)

                        While Not readerTB14t.EndOfStream
                            Dim lineTB14t As String = readerTB14t.ReadLine.Trim()
                            If skipBlankLines Then
                                If lineTB14t <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(lineTB14t)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(lineTB14t)
                            End If

                        End While


                    End Using

                End Using
            End Using

        Catch ex As Exception
            ' After this Catch all twenty boxes hold either their downloaded lines or the fallback
            ' entry, so the counts below are final for this call.
            PlayerControl.SenderGroupBoxs.Items.Add("linklist.example")
        End Try


        '***END OF CATEGORY B14***
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        '***UPDATE - THE- NUMBER - OF - SONGS***
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Items.Count is an Integer that is converted to a String for Text, so 12 items show as
        ' "12". The count covers the whole box, including fallback entries and items left from
        ' earlier calls. The Scan label set just above reads a box that this method never adds to,
        ' so it shows that box's count unchanged.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Label names follow the box letter, not the file letter: PiclistboxLbQtye shows the count
        ' of SenderGroupBoxE, which was filled from CATB14fLINKS.txt.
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
        ' The last label pairs with SenderGroupBoxs. All labels are set only here, after every
        ' download, so none of them shows a partial count while the blocks above are still
        ' running.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub


End Class

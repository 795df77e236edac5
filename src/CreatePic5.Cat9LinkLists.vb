' Downloads a series of line-based text lists and loads each into its own list control on
' PlayerControl, then refreshes count labels for those controls and for one list on Scan. One
' method runs twenty independent Try blocks in a fixed order. Each block requests a file, reads it
' line by line, trims each line and appends it to one control, and on any exception appends a
' fixed fallback entry instead. The blocks share no state except those controls, and the labels
' are set last so they count everything the blocks added.
Option Compare Text

Imports System.Net
Imports System.IO

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Fills the lists synchronously on the calling thread: each GetResponse waits for its
    ''' download, so the call takes as long as all twenty requests run in sequence. Items are only
    ''' appended, never cleared, so calling it twice leaves each list with two copies of its
    ''' content. With skipBlankLines False (the default), a blank or whitespace-only line becomes an
    ''' empty item; with True it is dropped. Download failures never reach the caller; they show up
    ''' only as the fallback entry in the affected list.
    ''' </summary>
    Public Sub ReturnTextFromURLCat9(url As String, _
                         Optional skipBlankLines As Boolean = False)

        ' Each block has its own Try, so a failed download affects only the control that block
        ' fills and the next block still runs. This one fills SenderListBox.
        Try

            ' Create only builds the request object; no connection is made until GetResponse. An
            ' unsupported address form would throw here and be handled by this block's Catch like
            ' any network error.
            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9LINKS.txt")

            ' GetResponse blocks until the response headers arrive. For an HTTP error status or a
            ' connection failure it throws WebException, which skips all reading and goes straight
            ' to the Catch. The nested Using blocks dispose the reader, stream and response in
            ' reverse order, even when an exception leaves them early, so the connection is
            ' released before the next block starts.
            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    ' A StreamReader built from a stream alone decodes as UTF-8, and switches
                    ' encoding if the file starts with a byte order mark.
                    Using br As StreamReader = New StreamReader(stream)

                        ' EndOfStream is True once nothing is left to read. An empty file therefore
                        ' adds no items and no fallback entry, and its label shows 0.
                        While Not br.EndOfStream

                            ' ReadLine returns the line without its line break, and Trim removes
                            ' leading and trailing whitespace. A line "  item one " is therefore
                            ' stored as "item one", and a line of only spaces becomes an empty
                            ' string.
                            Dim str = br.ReadLine().Trim()
                            ' Worked case for the lines "a", "   ", "b": with skipBlankLines True
                            ' the middle line trims to empty and is skipped, giving two items.
                            ' With False it is added as an empty item, giving three, and the label
                            ' later shows 3.
                            If skipBlankLines Then
                                ' Only a trimmed line that is empty is skipped. Nothing filters
                                ' duplicates, so a repeated line is added each time it appears.
                                If str <> "" Then
                                PlayerControl.SenderListBox.Items.Add(str)
                                End If
                            Else
                                ' Keeping blank lines means the added items line up one-to-one
                                ' with the file's lines, in file order.
                                PlayerControl.SenderListBox.Items.Add(str)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            ' Reached on any exception, whether before reading starts or partway through. Lines
            ' already added stay in the list. A read that fails after two lines leaves those two
            ' lines followed by the fallback entry, so the label shows 3 for a list that was empty
            ' beforehand. The exception is discarded, so the caller has no other sign of the
            ' failure.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try

        ' Runs even if the SenderListBox block ended in its Catch. Each Try declares its own
        ' request, response, stream and reader, so the repeated names do not clash. Fills
        ' SenderGroupBoxA.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9bLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim ba = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If ba <> "" Then
                                PlayerControl.SenderGroupBoxA.Items.Add(ba)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(ba)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try

        ' Requests run strictly one after another. A slow or timed-out download here delays every
        ' later block and the final label update. Fills SenderGroupBoxb.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9cLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bb = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bb <> "" Then
                                PlayerControl.SenderGroupBoxb.Items.Add(bb)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(bb)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxc. Nothing carries over from earlier blocks except the controls
        ' themselves. Reordering blocks changes only the order of the network calls, not what each
        ' list receives.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9dLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bc = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bc <> "" Then
                                PlayerControl.SenderGroupBoxc.Items.Add(bc)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(bc)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxd. A line that appears twice in the file is added twice, and nothing
        ' here checks what the control already holds.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9eLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bd = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bd <> "" Then
                                PlayerControl.SenderGroupBoxd.Items.Add(bd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(bd)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxE. Visual Basic identifiers are case-insensitive, so the mixed
        ' capitalisation of the control names (E here, b and c above) does not affect how they
        ' resolve.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9fLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim be = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If be <> "" Then
                                PlayerControl.SenderGroupBoxE.Items.Add(be)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(be)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxF. Because the Catch takes System.Exception, it also handles errors
        ' raised while the body is being read, such as a connection dropped mid-transfer, not just
        ' failures to connect.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9gLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bf = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bf <> "" Then
                                PlayerControl.SenderGroupBoxF.Items.Add(bf)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(bf)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxG. With skipBlankLines True, a file holding only blank lines yields
        ' no items and no fallback, just as an empty file does, because the read itself succeeds.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9hLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bg = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bg <> "" Then
                                PlayerControl.SenderGroupBoxG.Items.Add(bg)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(bg)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxH. The per-line local has a different name in every block (str, ba,
        ' bb and so on), but each is scoped to its loop and read only there.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9iLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bh = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bh <> "" Then
                                PlayerControl.SenderGroupBoxH.Items.Add(bh)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(bh)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxi. The pairing of file and control is set by this block's request
        ' line and its Add calls. Changing it means editing those lines together, plus the
        ' matching label line at the end.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9jLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bi = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bi <> "" Then
                                PlayerControl.SenderGroupBoxi.Items.Add(bi)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(bi)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxj. The loop reads the response to its end before the next request
        ' starts, so a very large file holds up every later list.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9kLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bj = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bj <> "" Then
                                PlayerControl.SenderGroupBoxj.Items.Add(bj)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(bj)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxk. ReadLine treats CR, LF and CRLF all as line breaks, so files
        ' saved with any of these conventions give the same items.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9lLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bk = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bk <> "" Then
                                PlayerControl.SenderGroupBoxk.Items.Add(bk)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(bk)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxl. Trim removes tabs and other whitespace characters as well as
        ' spaces, so a tab-indented line is stored without its indentation.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9mLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bl = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bl <> "" Then
                                PlayerControl.SenderGroupBoxl.Items.Add(bl)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(bl)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxm. A final line with no trailing line break is still returned by
        ' ReadLine and added. A trailing line break does not create an extra empty item.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9nLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bm = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bm <> "" Then
                                PlayerControl.SenderGroupBoxm.Items.Add(bm)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(bm)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxn. The fallback entry is an ordinary text item, so code that later
        ' reads these lists can tell it from a downloaded line only by its value.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9oLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bn = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bn <> "" Then
                                PlayerControl.SenderGroupBoxn.Items.Add(bn)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(bn)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxo. Items go in file order, so the control lists the lines top to
        ' bottom as the file holds them, after any items it already had.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9pLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bo = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bo <> "" Then
                                PlayerControl.SenderGroupBoxo.Items.Add(bo)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(bo)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxp. Each Catch adds a single item, so a failed block contributes
        ' exactly one fallback entry, whatever the cause, including a timeout in GetResponse.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9qLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bp = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bp <> "" Then
                                PlayerControl.SenderGroupBoxp.Items.Add(bp)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(bp)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxq. The skipBlankLines choice applies to every block alike; no list
        ' has its own setting.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9rLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bq = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bq <> "" Then
                                PlayerControl.SenderGroupBoxq.Items.Add(bq)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(bq)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try

        ' Fills SenderGroupBoxr. The line variable here is bt, while the next block, which fills
        ' SenderGroupBoxs, uses bs; these local names do not follow the control letters.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9sLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bt = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bt <> "" Then
                                PlayerControl.SenderGroupBoxr.Items.Add(bt)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(bt)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try

        ' Last list, SenderGroupBoxs. Once this Try finishes, by success or by fallback, execution
        ' continues to the label updates below.
        Try

            Dim request As WebRequest = WebRequest.Create("https://files.example/links/CATEGORIES/CAT9/CAT9tLINKS.txt")

            Using response As HttpWebResponse = request.GetResponse()

                Using stream As Stream = response.GetResponseStream()

                    Using br As StreamReader = New StreamReader(stream)

                        While Not br.EndOfStream

                            Dim bs = br.ReadLine().Trim()
                            If skipBlankLines Then
                                If bs <> "" Then
                                PlayerControl.SenderGroupBoxs.Items.Add(bs)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(bs)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch ex As System.Exception
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try


        ' Labels are written only after every download has finished, so each shows the final item
        ' count, fallback entries included. Scan.TransferGroupBox is not filled by this method;
        ' its label just reports whatever that list already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Assigning the Integer Count to Text converts it to its decimal string, so 12 items show
        ' as "12". A label reading 1 may mean a one-line list or a failed download holding only
        ' the fallback entry; only the item itself tells them apart.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Each label is paired with the control of the same letter. Because items are appended
        ' rather than replaced, the counts include anything the controls held before this call.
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
        ' Last pairing. A new list needs a Try block above and a matching label line here, in any
        ' position, since these updates depend only on the controls.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

' Downloads twenty plain-text line lists over HTTPS, one after another, and puts each file's lines
' into its own list control on PlayerControl. Then it writes each list's item count into a
' matching label. Each download sits in its own Try block, so a failed download adds a single
' fallback entry to its own list and the remaining downloads still run. Nothing clears the lists
' first, so items build up across calls, and the final counts include fallback entries and earlier
' items. Option Compare Text makes the `<>` string tests use text comparison rather than binary,
' which gives the same result when the test is against an empty string.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Runs synchronously and returns only after all twenty requests have completed or failed,
    ''' because each GetResponse blocks; if it is called on the UI thread, the window cannot repaint
    ''' until then. When skipBlankLines is True, lines that are empty after trimming are dropped;
    ''' when False, every line becomes an item, including empty ones.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB26(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Covers everything from creating the request to reading the last line, so a failure at
        ' any of those steps reaches the Catch below instead of leaving the method.
        Try
            ' WebRequest.Create picks the request type from the URI scheme; an https address
            ' produces an HttpWebRequest, which is why the DirectCast on the next line succeeds.
            ' Nothing goes over the network until GetResponse is called.
            Dim myWebRequest As WebRequest = WebRequest.Create(("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26LINKS.txt"))
            ' GetResponse sends the request and waits for the reply headers. A non-success status
            ' such as 404 or 500 is raised as a WebException, so the list gets only the fallback
            ' entry. Disposing the response releases its connection; an undisposed response can
            ' hold one of the limited per-host connections and stall the later requests in this
            ' method.
            Using myWebResponse As HttpWebResponse = DirectCast(myWebRequest.GetResponse, HttpWebResponse)
                ' The Using blocks nest so that disposal runs in reverse order (reader, then
                ' stream, then response), including when an exception leaves the loop early.
                Using myResponseStream As Stream = myWebResponse.GetResponseStream
                    ' With no encoding argument, StreamReader decodes as UTF-8 unless a byte-order
                    ' mark names another Unicode encoding. Text saved in some other encoding is
                    ' decoded into altered characters rather than rejected.
                    Using myStreamReader As New StreamReader(myResponseStream)
                        ' EndOfStream is True once no more characters can be read, which ends the
                        ' loop. So ReadLine never runs past the end and never returns Nothing
                        ' into Trim.
                        While Not myStreamReader.EndOfStream
                            ' Trim removes leading and trailing whitespace, so "  item  " becomes
                            ' "item", and a line holding only spaces or tabs becomes "", which the
                            ' blank test below treats as empty.
                            Dim lineOfText As String = myStreamReader.ReadLine.Trim()
                            ' The flag does not change inside the loop; it only decides whether ""
                            ' entries are kept. For the lines "a", "", "b", False gives 3 items
                            ' and True gives 2.
                            If skipBlankLines = True Then
                                ' Non-empty text is added unchanged after trimming, so duplicate
                                ' lines in the file become duplicate items.
                                If lineOfText <> "" Then PlayerControl.SenderListBox.Items.Add(lineOfText)
                            Else
                                ' Empty strings are added as real items here, so they count toward
                                ' the totals written at the end of the method.
                                PlayerControl.SenderListBox.Items.Add(lineOfText)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception in the Try (bad request, network failure, error status, or a failure
            ' partway through reading) lands here and appends one fixed entry. If the failure
            ' happens mid-read, lines already added stay, and the fallback entry follows them.
            PlayerControl.SenderListBox.Items.Add(("links.example"))
        End Try
        ' This block and each one after it repeat the same download-and-fill steps for the next
        ' file and list. Each runs whether or not earlier blocks succeeded, so the total time is
        ' the sum of the twenty request times.
        Try
            ' Each file suffix is one letter ahead of its target list: the b file fills
            ' SenderGroupBoxA. This one-letter offset holds for every block down to the last,
            ' where the t file fills SenderGroupBoxs.
            Dim myWebRequesta As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26bLINKS.txt")
            Using myWebResponsea As HttpWebResponse = DirectCast(myWebRequesta.GetResponse, HttpWebResponse)
                Using myResponseStreama As Stream = myWebResponsea.GetResponseStream
                    Using myStreamReadera As New StreamReader(myResponseStreama)
                        While Not myStreamReadera.EndOfStream
                            Dim lineOfTexta As String = myStreamReadera.ReadLine.Trim()
                            If skipBlankLines = True Then
                                ' Same blank-line rule as the first block, applied to
                                ' SenderGroupBoxA only.
                                If lineOfTexta <> "" Then PlayerControl.SenderGroupBoxA.Items.Add(lineOfTexta)
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(lineOfTexta)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback entry goes only into SenderGroupBoxA; the other lists are unaffected by
            ' this block's failure.
            PlayerControl.SenderGroupBoxA.Items.Add(("links.example"))
        End Try
        Try
            ' The c file fills SenderGroupBoxb. If a target list is renamed here, the matching
            ' count line at the end of the method must be changed too, because each label is
            ' paired with its list by name.
            Dim myWebRequestb As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26cLINKS.txt")
            Using myWebResponseb As HttpWebResponse = DirectCast(myWebRequestb.GetResponse, HttpWebResponse)
                Using myResponseStreamb As Stream = myWebResponseb.GetResponseStream
                    Using myStreamReaderb As New StreamReader(myResponseStreamb)
                        While Not myStreamReaderb.EndOfStream
                            Dim lineOfTextb As String = myStreamReaderb.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextb <> "" Then PlayerControl.SenderGroupBoxb.Items.Add(lineOfTextb)
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(lineOfTextb)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A failure here affects SenderGroupBoxb alone; the next block still starts its own
            ' request.
            PlayerControl.SenderGroupBoxb.Items.Add(("links.example"))
        End Try
        Try
            ' The d file fills SenderGroupBoxc, keeping the one-letter offset between file suffix
            ' and list name.
            Dim myWebRequestc As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26dLINKS.txt")
            Using myWebResponsec As HttpWebResponse = DirectCast(myWebRequestc.GetResponse, HttpWebResponse)
                Using myResponseStreamc As Stream = myWebResponsec.GetResponseStream
                    Using myStreamReaderc As New StreamReader(myResponseStreamc)
                        While Not myStreamReaderc.EndOfStream
                            Dim lineOfTextc As String = myStreamReaderc.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextc <> "" Then PlayerControl.SenderGroupBoxc.Items.Add(lineOfTextc)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(lineOfTextc)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add(("links.example"))
        End Try
        Try
            ' The e file fills SenderGroupBoxd.
            Dim myWebRequestd As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26eLINKS.txt")
            Using myWebResponsed As HttpWebResponse = DirectCast(myWebRequestd.GetResponse, HttpWebResponse)
                Using myResponseStreamd As Stream = myWebResponsed.GetResponseStream
                    Using myStreamReaderd As New StreamReader(myResponseStreamd)
                        While Not myStreamReaderd.EndOfStream
                            Dim lineOfTextd As String = myStreamReaderd.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextd <> "" Then PlayerControl.SenderGroupBoxd.Items.Add(lineOfTextd)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(lineOfTextd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add(("links.example"))
        End Try

        Try
            ' The f file fills SenderGroupBoxE. The blank line before this Try has no effect on
            ' behaviour.
            Dim myWebRequeste As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26fLINKS.txt")
            Using myWebResponsee As HttpWebResponse = DirectCast(myWebRequeste.GetResponse, HttpWebResponse)
                Using myResponseStreame As Stream = myWebResponsee.GetResponseStream
                    Using myStreamReadere As New StreamReader(myResponseStreame)
                        While Not myStreamReadere.EndOfStream
                            Dim lineOfTexte As String = myStreamReadere.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTexte <> "" Then PlayerControl.SenderGroupBoxE.Items.Add(lineOfTexte)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(lineOfTexte)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add(("links.example"))
        End Try
        Try
            ' The g file fills SenderGroupBoxF; its lines are appended after any items left from
            ' earlier calls.
            Dim myWebRequestf As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26gLINKS.txt")
            Using myWebResponsef As HttpWebResponse = DirectCast(myWebRequestf.GetResponse, HttpWebResponse)
                Using myResponseStreamf As Stream = myWebResponsef.GetResponseStream
                    Using myStreamReaderf As New StreamReader(myResponseStreamf)
                        While Not myStreamReaderf.EndOfStream
                            Dim lineOfTextf As String = myStreamReaderf.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextf <> "" Then PlayerControl.SenderGroupBoxF.Items.Add(lineOfTextf)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(lineOfTextf)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add(("links.example"))
        End Try
        Try
            ' The h file fills SenderGroupBoxG.
            Dim myWebRequestg As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26hLINKS.txt")
            Using myWebResponseg As HttpWebResponse = DirectCast(myWebRequestg.GetResponse, HttpWebResponse)
                Using myResponseStreamg As Stream = myWebResponseg.GetResponseStream
                    Using myStreamReaderg As New StreamReader(myResponseStreamg)
                        While Not myStreamReaderg.EndOfStream
                            Dim lineOfTextg As String = myStreamReaderg.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextg <> "" Then PlayerControl.SenderGroupBoxG.Items.Add(lineOfTextg)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(lineOfTextg)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add(("links.example"))
        End Try
        Try
            ' The i file fills SenderGroupBoxH.
            Dim myWebRequesth As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26iLINKS.txt")
            Using myWebResponseh As HttpWebResponse = DirectCast(myWebRequesth.GetResponse, HttpWebResponse)
                Using myResponseStreamh As Stream = myWebResponseh.GetResponseStream
                    Using myStreamReaderh As New StreamReader(myResponseStreamh)
                        While Not myStreamReaderh.EndOfStream
                            Dim lineOfTexth As String = myStreamReaderh.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTexth <> "" Then PlayerControl.SenderGroupBoxH.Items.Add(lineOfTexth)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(lineOfTexth)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add(("links.example"))
        End Try
        Try
            ' The j file fills SenderGroupBoxi. Identifiers are case-insensitive in Visual Basic,
            ' so the mixed capitalisation of the list names does not matter.
            Dim myWebRequesti As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26jLINKS.txt")
            Using myWebResponsei As HttpWebResponse = DirectCast(myWebRequesti.GetResponse, HttpWebResponse)
                Using myResponseStreami As Stream = myWebResponsei.GetResponseStream
                    Using myStreamReaderi As New StreamReader(myResponseStreami)
                        While Not myStreamReaderi.EndOfStream
                            Dim lineOfTexti As String = myStreamReaderi.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTexti <> "" Then PlayerControl.SenderGroupBoxi.Items.Add(lineOfTexti)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(lineOfTexti)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add(("links.example"))
        End Try
        Try
            ' The k file fills SenderGroupBoxj.
            Dim myWebRequestj As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26kLINKS.txt")
            Using myWebResponsej As HttpWebResponse = DirectCast(myWebRequestj.GetResponse, HttpWebResponse)
                Using myResponseStreamj As Stream = myWebResponsej.GetResponseStream
                    Using myStreamReaderj As New StreamReader(myResponseStreamj)
                        While Not myStreamReaderj.EndOfStream
                            Dim lineOfTextj As String = myStreamReaderj.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextj <> "" Then PlayerControl.SenderGroupBoxj.Items.Add(lineOfTextj)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(lineOfTextj)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add(("links.example"))
        End Try
        Try
            ' The l file fills SenderGroupBoxk.
            Dim myWebRequestk As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26lLINKS.txt")
            Using myWebResponsek As HttpWebResponse = DirectCast(myWebRequestk.GetResponse, HttpWebResponse)
                Using myResponseStreamk As Stream = myWebResponsek.GetResponseStream
                    Using myStreamReaderk As New StreamReader(myResponseStreamk)
                        While Not myStreamReaderk.EndOfStream
                            Dim lineOfTextk As String = myStreamReaderk.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextk <> "" Then PlayerControl.SenderGroupBoxk.Items.Add(lineOfTextk)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(lineOfTextk)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add(("links.example"))
        End Try
        Try
            ' The m file fills SenderGroupBoxl.
            Dim myWebRequestl As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26mLINKS.txt")
            Using myWebResponsel As HttpWebResponse = DirectCast(myWebRequestl.GetResponse, HttpWebResponse)
                Using myResponseStreaml As Stream = myWebResponsel.GetResponseStream
                    Using myStreamReaderl As New StreamReader(myResponseStreaml)
                        While Not myStreamReaderl.EndOfStream
                            Dim lineOfTextl As String = myStreamReaderl.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextl <> "" Then PlayerControl.SenderGroupBoxl.Items.Add(lineOfTextl)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(lineOfTextl)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add(("links.example"))
        End Try
        Try
            ' The n file fills SenderGroupBoxm.
            Dim myWebRequestm As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26nLINKS.txt")
            Using myWebResponsem As HttpWebResponse = DirectCast(myWebRequestm.GetResponse, HttpWebResponse)
                Using myResponseStreamm As Stream = myWebResponsem.GetResponseStream
                    Using myStreamReaderm As New StreamReader(myResponseStreamm)
                        While Not myStreamReaderm.EndOfStream
                            Dim lineOfTextm As String = myStreamReaderm.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextm <> "" Then PlayerControl.SenderGroupBoxm.Items.Add(lineOfTextm)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(lineOfTextm)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add(("links.example"))
        End Try
        Try
            ' The o file fills SenderGroupBoxn.
            Dim myWebRequestn As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26oLINKS.txt")
            Using myWebResponsen As HttpWebResponse = DirectCast(myWebRequestn.GetResponse, HttpWebResponse)
                Using myResponseStreamn As Stream = myWebResponsen.GetResponseStream
                    Using myStreamReadern As New StreamReader(myResponseStreamn)
                        While Not myStreamReadern.EndOfStream
                            Dim lineOfTextn As String = myStreamReadern.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextn <> "" Then PlayerControl.SenderGroupBoxn.Items.Add(lineOfTextn)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(lineOfTextn)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add(("links.example"))
        End Try
        Try
            ' The p file fills SenderGroupBoxo.
            Dim myWebRequesto As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26pLINKS.txt")
            Using myWebResponseo As HttpWebResponse = DirectCast(myWebRequesto.GetResponse, HttpWebResponse)
                Using myResponseStreamo As Stream = myWebResponseo.GetResponseStream
                    Using myStreamReadero As New StreamReader(myResponseStreamo)
                        While Not myStreamReadero.EndOfStream
                            Dim lineOfTexto As String = myStreamReadero.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTexto <> "" Then PlayerControl.SenderGroupBoxo.Items.Add(lineOfTexto)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(lineOfTexto)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add(("links.example"))
        End Try
        Try
            ' The q file fills SenderGroupBoxp.
            Dim myWebRequestp As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26qLINKS.txt")
            Using myWebResponsep As HttpWebResponse = DirectCast(myWebRequestp.GetResponse, HttpWebResponse)
                Using myResponseStreamp As Stream = myWebResponsep.GetResponseStream
                    Using myStreamReaderp As New StreamReader(myResponseStreamp)
                        While Not myStreamReaderp.EndOfStream
                            Dim lineOfTextp As String = myStreamReaderp.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextp <> "" Then PlayerControl.SenderGroupBoxp.Items.Add(lineOfTextp)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(lineOfTextp)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add(("links.example"))
        End Try
        Try
            ' The r file fills SenderGroupBoxq.
            Dim myWebRequestq As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26rLINKS.txt")
            Using myWebResponseq As HttpWebResponse = DirectCast(myWebRequestq.GetResponse, HttpWebResponse)
                Using myResponseStreamq As Stream = myWebResponseq.GetResponseStream
                    Using myStreamReaderq As New StreamReader(myResponseStreamq)
                        While Not myStreamReaderq.EndOfStream
                            Dim lineOfTextq As String = myStreamReaderq.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextq <> "" Then PlayerControl.SenderGroupBoxq.Items.Add(lineOfTextq)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(lineOfTextq)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add(("links.example"))
        End Try
        Try
            ' The s file fills SenderGroupBoxr; there is no separate list for an r suffix beyond
            ' this pairing.
            Dim myWebRequests As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26sLINKS.txt")
            Using myWebResponses As HttpWebResponse = DirectCast(myWebRequests.GetResponse, HttpWebResponse)
                Using myResponseStreams As Stream = myWebResponses.GetResponseStream
                    Using myStreamReaders As New StreamReader(myResponseStreams)
                        While Not myStreamReaders.EndOfStream
                            Dim lineOfTexts As String = myStreamReaders.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTexts <> "" Then PlayerControl.SenderGroupBoxr.Items.Add(lineOfTexts)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(lineOfTexts)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback entry lands in SenderGroupBoxr, the list this block fills from the s
            ' file.
            PlayerControl.SenderGroupBoxr.Items.Add(("links.example"))
        End Try
        Try
            ' The t file fills SenderGroupBoxs, the last list; a new list would need its own Try
            ' block after this one and its own count line below.
            Dim myWebRequestt As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26tLINKS.txt")
            Using myWebResponset As HttpWebResponse = DirectCast(myWebRequestt.GetResponse, HttpWebResponse)
                Using myResponseStreamt As Stream = myWebResponset.GetResponseStream
                    Using myStreamReadert As New StreamReader(myResponseStreamt)
                        While Not myStreamReadert.EndOfStream
                            Dim lineOfTextt As String = myStreamReadert.ReadLine.Trim()
                            If skipBlankLines = True Then
                                If lineOfTextt <> "" Then PlayerControl.SenderGroupBoxs.Items.Add(lineOfTextt)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(lineOfTextt)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Last fallback; when it runs, SenderGroupBoxs still gets its count written below like
            ' every other list.
            PlayerControl.SenderGroupBoxs.Items.Add(("links.example"))
        End Try
        ' Scan.TransferGroupBox is not modified by this method, so this label shows what that list
        ' already held. Assigning an Integer to Text relies on implicit conversion to a string, so
        ' 12 becomes "12"; with Option Strict On these count lines would not compile.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The counts are read only after all twenty blocks finish. Each one covers items from
        ' earlier calls, the lines added this time, and one fallback entry per failed block. For
        ' example, a list already holding 5 items, given a 5-line file with one blank line and
        ' skipBlankLines False, shows "10".
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here on, each label's suffix letter matches its list's letter (PiclistboxLbQtyA
        ' with SenderGroupBoxA), unlike the one-letter offset between file suffix and list.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye pairs with SenderGroupBoxE despite the different case; both names
        ' resolve the same way because Visual Basic ignores identifier case.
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
        ' This label counts SenderGroupBoxr, which holds the lines of the s file.
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' This label counts SenderGroupBoxs, filled from the t file. It is the last assignment, so
        ' every list's count is set before the method returns.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

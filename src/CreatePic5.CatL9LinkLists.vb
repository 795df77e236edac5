' Fills twenty on-screen lists from twenty text files fetched over HTTPS, one list per file, and
' then writes each list's item count into a matching label. Each download sits in its own Try
' block, so the requests run one after another on the calling thread. A failure in one block
' leaves the others untouched, and the failed block appends one placeholder item in place of its
' file's lines. Lines are trimmed and optionally filtered for blanks before they are appended, and
' no list is cleared first, so each call adds to what the lists already hold. The count labels are
' written only after all twenty blocks finish, and Option Compare Text makes string comparisons in
' this file case-insensitive.
Option Compare Text

Imports System.Net
Imports System.IO
Imports System.Security.Cryptography

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs twenty fetch-and-append blocks of the same shape in a fixed order, then refreshes the
    ''' counters. With skipBlankLines True, a line that is empty or whitespace-only after trimming
    ''' is dropped. With the default False, that line is added as an empty item and counted.
    ''' Example: a 5-line file whose third line is only spaces gives 4 items with True, and 5 items
    ''' (one of them empty) with False.
    ''' </summary>
    Sub ReturnTextFromURLCATL9(ByVal url As String, _
   Optional ByVal skipBlankLines As Boolean = False)
        ' First block. Any exception from creating the request, getting the response, converting
        ' it or reading the stream lands in the Catch below. An unreachable host ends in the
        ' placeholder entry, and so does an HTTP error status such as 404, which GetResponse
        ' raises as a WebException.
        Try
            Dim myRequest As WebRequest
            ' This first block reads the file with no letter suffix into SenderListBox. The
            ' remaining nineteen blocks read the suffixed files.
            myRequest = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATLINKS9.txt")
            ' GetResponse blocks until the response headers arrive or the request fails. Its
            ' result is converted to HttpWebResponse implicitly, so a response of another type
            ' would throw and be caught like a network error. The nested Using blocks close the
            ' reader, stream and response in reverse order even when the loop throws, which
            ' releases the connection before the next block opens its own.
            Using myResponse As HttpWebResponse = myRequest.GetResponse
                Using myResponseStream As Stream = myResponse.GetResponseStream
                    ' StreamReader is built with no encoding argument, so it reads UTF-8 unless a
                    ' byte order mark at the start of the file indicates another encoding.
                    Using myStreamReader As New StreamReader(myResponseStream)
                        ' EndOfStream is True at the end of the stream. An empty file therefore
                        ' adds nothing and raises no exception, so the list gets no fallback
                        ' entry, and its count stays as it was (0 on a fresh list).
                        Do While Not myStreamReader.EndOfStream
                            ' EndOfStream is checked before each ReadLine, so ReadLine returns a
                            ' string here and Trim is never called on Nothing. Trim strips leading
                            ' and trailing whitespace: two spaces, then abc, then a tab becomes
                            ' abc, and a line of only spaces becomes an empty string.
                            Dim lineToAdd As String = myStreamReader.ReadLine.Trim
                            ' The flag only decides whether empty trimmed lines are kept.
                            ' Non-empty lines are added in both branches, in the order they appear
                            ' in the file.
                            If skipBlankLines = True Then
                                ' Under Option Compare Text this is a text comparison, but against
                                ' an empty string it gives the same result as a binary one. Only a
                                ' zero-length trimmed line is skipped.
                                If lineToAdd <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(lineToAdd)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(lineToAdd)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Reached on any failure, including one partway through reading. Lines appended before
            ' the error stay in the list and the placeholder is appended after them, so a list can
            ' end up holding part of a file plus the placeholder. The placeholder text for this
            ' first list differs from the one used by the other nineteen blocks.
            PlayerControl.SenderListBox.Items.Add("recreation.gov")
        End Try

        ' Second block, same pattern as the first. It runs whether or not the first block failed,
        ' because the Catch above swallows the exception. From here on each file's letter runs one
        ' ahead of its list's letter: suffix b feeds SenderGroupBoxA, c feeds b, d feeds c, and so
        ' on up to t feeding s.
        Try
            Dim myRequesta As WebRequest
            myRequesta = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9bLINKS.txt")
            Using myResponsea As HttpWebResponse = myRequesta.GetResponse
                Using myResponseStreama As Stream = myResponsea.GetResponseStream
                    Using myStreamReadera As New StreamReader(myResponseStreama)
                        ' An empty file here behaves as in the first block: nothing is added and
                        ' no exception is raised, so no placeholder is added either and the list
                        ' keeps its previous count.
                        Do While Not myStreamReadera.EndOfStream
                            Dim lineToAdda As String = myStreamReadera.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAdda <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(lineToAdda)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(lineToAdda)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every block after the first appends this same placeholder text. After a total
            ' outage, each of those nineteen lists gains one identical entry, while SenderListBox
            ' gains its own distinct one.
            PlayerControl.SenderGroupBoxA.Items.Add("directory.example")
        End Try

        ' Third block: file suffix c into SenderGroupBoxb.
        Try
            Dim myRequestb As WebRequest
            myRequestb = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9cLINKS.txt")
            Using myResponseb As HttpWebResponse = myRequestb.GetResponse
                Using myResponseStreamb As Stream = myResponseb.GetResponseStream
                    Using myStreamReaderb As New StreamReader(myResponseStreamb)
                        Do While Not myStreamReaderb.EndOfStream
                            Dim lineToAddb As String = myStreamReaderb.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddb <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(lineToAddb)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(lineToAddb)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("directory.example")
        End Try


        ' Fourth block: suffix d into SenderGroupBoxc. Because the blocks are sequential and
        ' synchronous, the total time is the sum of all twenty request times. A slow server at any
        ' point delays every later list and all the count labels.
        Try
            Dim myRequestc As WebRequest
            myRequestc = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9dLINKS.txt")
            Using myResponsec As HttpWebResponse = myRequestc.GetResponse
                Using myResponseStreamc As Stream = myResponsec.GetResponseStream
                    Using myStreamReaderc As New StreamReader(myResponseStreamc)
                        Do While Not myStreamReaderc.EndOfStream
                            Dim lineToAddc As String = myStreamReaderc.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddc <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(lineToAddc)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(lineToAddc)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("directory.example")
        End Try

        ' Fifth block: suffix e into SenderGroupBoxd. No Timeout is set on any request, so the
        ' WebRequest default applies. A timeout surfaces as a WebException and ends in the
        ' placeholder.
        Try
            Dim myRequestd As WebRequest
            myRequestd = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9eLINKS.txt")
            Using myResponsed As HttpWebResponse = myRequestd.GetResponse
                Using myResponseStreamd As Stream = myResponsed.GetResponseStream
                    Using myStreamReaderd As New StreamReader(myResponseStreamd)
                        Do While Not myStreamReaderd.EndOfStream
                            Dim lineToAddd As String = myStreamReaderd.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddd <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(lineToAddd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(lineToAddd)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("directory.example")
        End Try

        ' Sixth block: suffix f into SenderGroupBoxE. The list names mix upper and lower case
        ' letters (E, F, G, H beside b, c, d). Visual Basic identifiers are case-insensitive, so
        ' only the letter itself has to match the control.
        Try
            Dim myRequeste As WebRequest
            myRequeste = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9fLINKS.txt")
            Using myResponsee As HttpWebResponse = myRequeste.GetResponse
                Using myResponseStreame As Stream = myResponsee.GetResponseStream
                    Using myStreamReadere As New StreamReader(myResponseStreame)
                        Do While Not myStreamReadere.EndOfStream
                            Dim lineToAdde As String = myStreamReadere.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAdde <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(lineToAdde)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(lineToAdde)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("directory.example")
        End Try
        ' Seventh block: suffix g into SenderGroupBoxF.
        Try
            Dim myRequestf As WebRequest
            myRequestf = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9gLINKS.txt")
            Using myResponsef As HttpWebResponse = myRequestf.GetResponse
                Using myResponseStreamf As Stream = myResponsef.GetResponseStream
                    Using myStreamReaderf As New StreamReader(myResponseStreamf)
                        Do While Not myStreamReaderf.EndOfStream
                            Dim lineToAddf As String = myStreamReaderf.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddf <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(lineToAddf)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(lineToAddf)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("directory.example")
        End Try
        ' Eighth block: suffix h into SenderGroupBoxG.
        Try
            Dim myRequestg As WebRequest
            myRequestg = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9hLINKS.txt")
            Using myResponseg As HttpWebResponse = myRequestg.GetResponse
                Using myResponseStreamg As Stream = myResponseg.GetResponseStream
                    Using myStreamReaderg As New StreamReader(myResponseStreamg)
                        Do While Not myStreamReaderg.EndOfStream
                            Dim lineToAddg As String = myStreamReaderg.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddg <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(lineToAddg)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(lineToAddg)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("directory.example")
        End Try
        ' Ninth block: suffix i into SenderGroupBoxH.
        Try
            Dim myRequesth As WebRequest
            myRequesth = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9iLINKS.txt")
            Using myResponseh As HttpWebResponse = myRequesth.GetResponse
                Using myResponseStreamh As Stream = myResponseh.GetResponseStream
                    Using myStreamReaderh As New StreamReader(myResponseStreamh)
                        Do While Not myStreamReaderh.EndOfStream
                            Dim lineToAddh As String = myStreamReaderh.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddh <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(lineToAddh)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(lineToAddh)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("directory.example")
        End Try
        ' Tenth block: suffix j into SenderGroupBoxi. Each block declares its variables inside its
        ' own Try, so their names only need to be unique within that block. A copied block must
        ' have its URL changed, plus the list named in its two Add lines and its placeholder line,
        ' plus the matching count label at the end.
        Try
            Dim myRequesti As WebRequest
            myRequesti = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9jLINKS.txt")
            Using myResponsei As HttpWebResponse = myRequesti.GetResponse
                Using myResponseStreami As Stream = myResponsei.GetResponseStream
                    Using myStreamReaderi As New StreamReader(myResponseStreami)
                        Do While Not myStreamReaderi.EndOfStream
                            Dim lineToAddi As String = myStreamReaderi.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddi <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(lineToAddi)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(lineToAddi)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("directory.example")
        End Try
        ' Eleventh block: suffix k into SenderGroupBoxj.
        Try
            Dim myRequestj As WebRequest
            myRequestj = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9kLINKS.txt")
            Using myResponsej As HttpWebResponse = myRequestj.GetResponse
                Using myResponseStreamj As Stream = myResponsej.GetResponseStream
                    Using myStreamReaderj As New StreamReader(myResponseStreamj)
                        Do While Not myStreamReaderj.EndOfStream
                            Dim lineToAddj As String = myStreamReaderj.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddj <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(lineToAddj)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(lineToAddj)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("directory.example")
        End Try
        ' Twelfth block: suffix l into SenderGroupBoxk.
        Try
            Dim myRequestk As WebRequest
            myRequestk = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9lLINKS.txt")
            Using myResponsek As HttpWebResponse = myRequestk.GetResponse
                Using myResponseStreamk As Stream = myResponsek.GetResponseStream
                    Using myStreamReaderk As New StreamReader(myResponseStreamk)
                        Do While Not myStreamReaderk.EndOfStream
                            Dim lineToAddk As String = myStreamReaderk.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddk <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(lineToAddk)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(lineToAddk)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("directory.example")
        End Try
        ' Thirteenth block: suffix m into SenderGroupBoxl.
        Try
            Dim myRequestl As WebRequest
            myRequestl = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9mLINKS.txt")
            Using myResponsel As HttpWebResponse = myRequestl.GetResponse
                Using myResponseStreaml As Stream = myResponsel.GetResponseStream
                    Using myStreamReaderl As New StreamReader(myResponseStreaml)
                        Do While Not myStreamReaderl.EndOfStream
                            Dim lineToAddl As String = myStreamReaderl.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddl <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(lineToAddl)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(lineToAddl)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("directory.example")
        End Try
        ' Fourteenth block: suffix n into SenderGroupBoxm.
        Try
            Dim myRequestm As WebRequest
            myRequestm = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9nLINKS.txt")
            Using myResponsem As HttpWebResponse = myRequestm.GetResponse
                Using myResponseStreamm As Stream = myResponsem.GetResponseStream
                    Using myStreamReaderm As New StreamReader(myResponseStreamm)
                        Do While Not myStreamReaderm.EndOfStream
                            Dim lineToAddm As String = myStreamReaderm.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddm <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(lineToAddm)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(lineToAddm)
                            End If
                        Loop

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("directory.example")
        End Try
        ' Fifteenth block: suffix o into SenderGroupBoxn.
        Try
            Dim myRequestn As WebRequest
            myRequestn = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9oLINKS.txt")
            Using myResponsen As HttpWebResponse = myRequestn.GetResponse
                Using myResponseStreamn As Stream = myResponsen.GetResponseStream
                    Using myStreamReadern As New StreamReader(myResponseStreamn)
                        Do While Not myStreamReadern.EndOfStream
                            Dim lineToAddn As String = myStreamReadern.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddn <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(lineToAddn)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(lineToAddn)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("directory.example")
        End Try
        ' Sixteenth block: suffix p into SenderGroupBoxo.
        Try
            Dim myRequesto As WebRequest
            myRequesto = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9pLINKS.txt")
            Using myResponseo As HttpWebResponse = myRequesto.GetResponse
                ' The stream variable here carries the d suffix used in an earlier block. This
                ' compiles because each Using variable is scoped to its own block.
                Using myResponseStreamd As Stream = myResponseo.GetResponseStream
                    Using myStreamReadero As New StreamReader(myResponseStreamd)
                        Do While Not myStreamReadero.EndOfStream
                            Dim lineToAddo As String = myStreamReadero.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddo <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(lineToAddo)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(lineToAddo)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("directory.example")
        End Try
        ' Seventeenth block: suffix q into SenderGroupBoxp.
        Try
            Dim myRequestp As WebRequest
            myRequestp = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9qLINKS.txt")
            Using myResponsep As HttpWebResponse = myRequestp.GetResponse
                Using myResponseStreamp As Stream = myResponsep.GetResponseStream
                    Using myStreamReaderp As New StreamReader(myResponseStreamp)
                        Do While Not myStreamReaderp.EndOfStream
                            Dim lineToAddp As String = myStreamReaderp.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddp <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(lineToAddp)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(lineToAddp)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("directory.example")
        End Try
        ' Eighteenth block: suffix r into SenderGroupBoxq.
        Try
            Dim myRequestq As WebRequest
            myRequestq = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9rLINKS.txt")
            Using myResponseq As HttpWebResponse = myRequestq.GetResponse
                Using myResponseStreamq As Stream = myResponseq.GetResponseStream
                    Using myStreamReaderq As New StreamReader(myResponseStreamq)
                        Do While Not myStreamReaderq.EndOfStream
                            Dim lineToAddq As String = myStreamReaderq.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddq <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(lineToAddq)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(lineToAddq)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("directory.example")
        End Try
        ' Nineteenth block: suffix s into SenderGroupBoxr.
        Try
            Dim myRequestr As WebRequest
            myRequestr = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9sLINKS.txt")
            Using myResponser As HttpWebResponse = myRequestr.GetResponse
                Using myResponseStreamr As Stream = myResponser.GetResponseStream
                    Using myStreamReaderr As New StreamReader(myResponseStreamr)
                        Do While Not myStreamReaderr.EndOfStream
                            Dim lineToAddr As String = myStreamReaderr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAddr <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(lineToAddr)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(lineToAddr)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("directory.example")
        End Try
        ' Twentieth and last block: suffix t into SenderGroupBoxs. After its End Try, each list
        ' has received its file's lines, its placeholder, part of its file plus the placeholder,
        ' or nothing at all for an empty file.
        Try
            Dim myRequests As WebRequest
            myRequests = WebRequest.Create("https://files.example/Browse/CATEGORIES/CATL9/CATL9tLINKS.txt")
            Using myResponses As HttpWebResponse = myRequests.GetResponse
                Using myResponseStreams As Stream = myResponses.GetResponseStream
                    Using myStreamReaders As New StreamReader(myResponseStreams)
                        Do While Not myStreamReaders.EndOfStream
                            Dim lineToAdds As String = myStreamReaders.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineToAdds <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(lineToAdds)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(lineToAdds)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("directory.example")
        End Try


        ' Items.Count is an Integer assigned to a Text property and is converted implicitly to its
        ' decimal string, so a list with 12 items shows 12. This counter reads
        ' Scan.TransferGroupBox, which this method never fills, so it reflects whatever that list
        ' already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The counts include items from earlier calls, placeholders, and empty items when
        ' skipBlankLines is False. Example: 3 items left from an earlier call plus a 7-line file
        ' with no blank lines gives 10.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Each label's suffix matches its list's letter, not the file's letter. PiclistboxLbQtyA
        ' shows the count of SenderGroupBoxA, which holds the suffix b file.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' This label uses a lower-case e while its list uses an upper-case E. Both names resolve
        ' regardless of case in Visual Basic.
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
        ' Last counter. It runs only after every download above has finished or failed, so it
        ' shows the final count of SenderGroupBoxs for this call.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

' Fills twenty list controls on PlayerControl from twenty remote text files, one file per list,
' and then writes each list's item count into a matching label. Each download runs in its own Try
' block in a fixed order. A failure in one block leaves the others untouched and appends one
' fallback entry to that block's list. Lines are trimmed and, when the caller asks, blank ones are
' dropped. Option Compare Text makes string comparisons in this file case-insensitive, which here
' only affects the empty-string tests.
Option Compare Text

Imports System.Runtime.InteropServices
Imports System.Net
Imports System.IO
Imports Microsoft.Win32
Imports System.Security.Permissions

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs twenty blocking downloads one after another and appends what each returns. No list is
    ''' cleared first, so calling this twice leaves every list holding two copies of its lines, plus
    ''' any fallback entries. skipBlankLines defaults to False, which keeps empty lines as empty
    ''' items, and the one value the caller passes applies to all twenty lists alike.
    ''' </summary>
    Public Sub ReturnTextFromURLCat1(url As String, Optional skipBlankLines As Boolean = False)

        'criterelist01
        Try
            ' WebRequest.Create picks the HTTP request type from the scheme. GetResponse on the
            ' next line blocks the calling thread until the server answers, so the method takes as
            ' long as twenty round trips made in sequence.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1LINKS.txt")
            ' GetResponse throws a WebException for error status codes and network failures, and
            ' DirectCast throws if the response is not an HttpWebResponse; either way control
            ' jumps to the Catch below. The three nested Using blocks dispose the reader, stream
            ' and response in reverse order even when an exception escapes.
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        ' EndOfStream is True once no more characters are available. This guard ends
                        ' the loop before ReadLine could return Nothing and the Trim call fail on
                        ' it.
                        While Not reader.EndOfStream

                            ' Declared inside the loop, so it holds only the current line and
                            ' never carries a value over from the previous pass.
                            Dim strLine As String

                            ' Trim strips leading and trailing whitespace, so a line of only
                            ' spaces becomes the empty string. For example, "  item " becomes
                            ' "item" and "   " becomes "".
                            strLine = reader.ReadLine.Trim

                            ' Worked example for a body of three lines " a ", "" and "b": with
                            ' skipBlankLines True the list gains "a" and "b" (2 items); with False
                            ' it gains "a", "" and "b" (3 items), and the count label later
                            ' reflects that.
                            If skipBlankLines Then
                                If strLine <> "" Then
                                    ' Items.Add appends at the end, so entries keep the order of
                                    ' the lines in the downloaded text.
                                    PlayerControl.SenderListBox.Items.Add(strLine)
                                End If
                            Else
                                ' With skipBlankLines False, empty and whitespace-only lines are
                                ' added as empty strings, and they still count toward the total
                                ' shown in the labels.
                                PlayerControl.SenderListBox.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception in the block lands here, including one raised partway through reading.
            ' Lines added before the failure stay in the list and this fallback entry goes after
            ' them, so a list can hold partial content plus the fallback. The exception is
            ' discarded and the next block still runs.
            PlayerControl.SenderListBox.Items.Add("homepage.example")
        End Try

        'criterelist02
        Try
            ' The second block repeats the same read pattern against a different file and target
            ' list. Its Try is separate, so it runs whether or not the first block failed.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1bLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        ' An empty response body means this loop never runs; the list then gains
                        ' nothing from this block, not even the fallback, because no exception
                        ' occurs.
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    ' The second file fills SenderGroupBoxA; from here on each
                                    ' block targets the next lettered list, b through s.
                                    PlayerControl.SenderGroupBoxA.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This entry is added on every failure, so repeated failed calls pile up duplicate
            ' fallback entries in SenderGroupBoxA.
            PlayerControl.SenderGroupBoxA.Items.Add("homepage.example")
        End Try

        'criterelist03
        Try
            ' The third block fills SenderGroupBoxb.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1cLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    ' StreamReader defaults to UTF-8 and switches encoding only when the body
                    ' starts with a byte-order mark.
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            ' ReadLine splits on carriage return, line feed, or the pair, so files
                            ' with either line-ending style yield the same entries.
                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' If the third file cannot be fetched and SenderGroupBoxb started empty, the list ends
            ' up with exactly one entry and its label below reads 1.
            PlayerControl.SenderGroupBoxb.Items.Add("homepage.example")
        End Try


        'criterelist04
        Try
            ' The fourth block fills SenderGroupBoxc. Block order sets the order in which lists
            ' fill, but each list only ever receives lines from its own file.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1dLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("homepage.example")
        End Try

        'criterelist05
        Try
            ' The fifth block fills SenderGroupBoxd.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1eLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            ' skipBlankLines is checked for every line, so with True a file of
                            ' only blank lines adds nothing and the label reads the list's earlier
                            ' count.
                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("homepage.example")
        End Try

        'criterelist06
        Try
            ' The sixth block fills SenderGroupBoxE.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1fLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback is added through Items.Add like a real line, so later code can tell it
            ' apart from downloaded content only by its text.
            PlayerControl.SenderGroupBoxE.Items.Add("homepage.example")
        End Try

        'criterelist07
        Try
            ' The seventh block fills SenderGroupBoxF. A slow server here delays every later
            ' block, because all calls run in sequence on one thread.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1gLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("homepage.example")
        End Try

        'criterelist08
        Try
            ' The eighth block fills SenderGroupBoxG. No timeout is set on the request, so each
            ' block can wait up to the WebRequest default of 100 seconds before it falls into its
            ' Catch.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1hLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("homepage.example")
        End Try

        'criterelist09
        Try
            ' The ninth block fills SenderGroupBoxH.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1iLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("homepage.example")
        End Try

        'criterelist10
        Try
            ' The tenth block fills SenderGroupBoxi.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1jLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("homepage.example")
        End Try

        'criterelist11
        Try
            ' The eleventh block fills SenderGroupBoxj.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1kLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("homepage.example")
        End Try

        'criterelist12
        Try
            ' The twelfth block fills SenderGroupBoxk. Adding a list means copying a whole Try
            ' block like this and adding a matching count line at the end; without that line its
            ' label will not update.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1lLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("homepage.example")
        End Try


        'criterelist13
        Try
            ' The thirteenth block fills SenderGroupBoxl. Duplicate lines in a file are kept as
            ' separate items, since nothing here checks for repeats.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1mLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("homepage.example")
        End Try


        'criterelist14
        Try
            ' The fourteenth block fills SenderGroupBoxm.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1nLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    ' Every line read is added, so the item count grows with the
                                    ' size of the file and there is no upper limit.
                                    PlayerControl.SenderGroupBoxm.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("homepage.example")
        End Try


        'criterelist15
        Try
            ' The fifteenth block fills SenderGroupBoxn.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1oLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("homepage.example")
        End Try


        'criterelist16
        Try
            ' The sixteenth block fills SenderGroupBoxo.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1pLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("homepage.example")
        End Try


        'criterelist17
        Try
            ' The seventeenth block fills SenderGroupBoxp.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1qLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("homepage.example")
        End Try


        'criterelist18
        Try
            ' The eighteenth block fills SenderGroupBoxq.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1rLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("homepage.example")
        End Try


        'criterelist19
        Try
            ' The nineteenth block fills SenderGroupBoxr.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1sLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("homepage.example")
        End Try


        'criterelist20
        Try
            ' The twentieth and last download fills SenderGroupBoxs; once it finishes or fails,
            ' every list holds its final content for this call.
            Dim request As WebRequest = WebRequest.Create("https://files.example/u/browse/CATEGORIES/CAT1/CAT1tLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Using stream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(stream)
                        While Not reader.EndOfStream

                            Dim strLine As String

                            strLine = reader.ReadLine.Trim

                            If skipBlankLines Then
                                If strLine <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(strLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(strLine)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("homepage.example")
        End Try


        ' Nothing in this method adds to Scan.TransferGroupBox, so this label shows whatever that
        ' list already held; it is only refreshed here alongside the others.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count()
        ' Items.Count returns an Integer, which Visual Basic converts implicitly to String for
        ' Text, so 3 items shows as "3". These lines must stay after the twenty blocks, or the
        ' labels would show counts from before the downloads.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count()
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count()
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count()
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count()
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count()
        ' The label name ends in lower-case e while the list is SenderGroupBoxE; Visual Basic
        ' identifiers ignore case, so the two spellings still pair up.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count()
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count()
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count()
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count()
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count()
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count()
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count()
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count()
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count()
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count()
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count()
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count()
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count()
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count()
        ' Each label shows the list's full total, including items left from earlier calls and any
        ' fallback entries, not just lines fetched on this call.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count()

    End Sub


End Class

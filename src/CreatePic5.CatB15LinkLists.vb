' Downloads twenty plain-text link lists one after another and appends their lines to list
' controls on the PlayerControl form, then writes each list's item count into a matching label.
' Each download runs in its own Try block, so a failure leaves one placeholder entry in that list
' and the method moves on to the next address. The same skipBlankLines choice applies to all
' twenty lists. Nothing is cleared first, so a second call appends the same lines again, and the
' count labels are refreshed only at the end, after every download has finished or failed. Option
' Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Runtime.Remoting.Channels
Imports System.Security.Permissions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Drawing2D
Imports PELNELIA.PlayerControl

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs synchronously: each GetResponse call waits for the server, so the method returns only
    ''' after all twenty requests have completed or thrown, and a caller on the UI thread holds the
    ''' form until then. The blocks run in a fixed order, from CATB15LINKS through CATB15tLINKS, so
    ''' lists fill one at a time. skipBlankLines defaults to False, and in that mode blank lines
    ''' become empty items that are counted in the labels.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB15(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        Dim newData As List(Of String) = New List(Of String)
        ' First block: CATB15LINKS.txt feeds SenderListBox, the only target not named
        ' SenderGroupBox. An exception from creating the request, getting the response or reading
        ' ends this block only, and any items already added before the failure stay in the list.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15LINKS.txt")
            ' GetResponse returns a WebResponse, and assigning it to HttpWebResponse relies on
            ' implicit narrowing, so a response of another type throws here and is handled by the
            ' Catch below. For HTTP, a non-success status such as 404 raises a WebException from
            ' GetResponse, so no lines are read in that case.
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                ' The three nested Using blocks dispose the reader, stream and response in reverse
                ' order when the loop ends or an exception leaves the block, so this response is
                ' closed before the next request is created.
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            ' Trim is applied whatever skipBlankLines is set to, so stored entries
                            ' never carry leading or trailing whitespace. A line that holds only
                            ' spaces or tabs becomes empty here. EndOfStream is True once the stream
                            ' is exhausted, which ends the loop.
                            Dim line As String = reader.ReadLine.Trim

                            ' Example with skipBlankLines True and a file holding "  alpha ", an
                            ' empty line and "beta": after trimming, the lines are "alpha", "" and
                            ' "beta", the middle one fails the test below, and SenderListBox gains
                            ' two items. With False it gains three, and the second is empty.
                            If skipBlankLines = True Then
                                ' Because of the Trim above, a line made only of spaces or tabs
                                ' also counts as blank here and is dropped.
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' Without skipping, each line read becomes one item, so the number
                                ' of items added equals the number of lines StreamReader finds,
                                ' whether they end in CR, LF or CRLF.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Fallback on any failure: one fixed placeholder string is appended, so this list's
            ' count label reads at least 1 even when nothing was downloaded. If the failure came
            ' partway through reading, the placeholder follows the lines already added, so 5 lines
            ' and then an error give 6 items.
            PlayerControl.SenderListBox.Items.Add("catalog.example")
        End Try
        ' Second block: CATB15bLINKS.txt goes to SenderGroupBoxA. From here on, the file's letter
        ' suffix runs one step ahead of the target's suffix (b to A, c to b, and so on up to t to
        ' s), so check both names together when adding or moving a list.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15bLINKS.txt")
            ' Same response handling as the first block. A failure here does not undo anything
            ' written to SenderListBox.
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Lines As String = reader.ReadLine.Trim

                            ' The skipBlankLines test is repeated inside the loop for every line,
                            ' so one call cannot skip blanks for some lists and keep them for
                            ' others.
                            If skipBlankLines = True Then
                                If Lines <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(Lines)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(Lines)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Because this block catches its own exceptions, a failed SenderGroupBoxA download
            ' does not stop CATB15cLINKS from being fetched next.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try
        ' CATB15cLINKS.txt goes to SenderGroupBoxb. VB identifiers ignore case, so the mixed
        ' suffixes used across these targets (b, E, F, i and so on) resolve to the declared
        ' controls whatever their capitalization.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15cLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            ' Each block declares its own line variable inside its own While, so
                            ' the names Lines, Linesb and so on do not interact across blocks.
                            Dim Linesb As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesb <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(Linesb)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(Linesb)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' The placeholder is the same string in every block, so a list cannot tell from its
            ' content which download failed. Only its position in the sequence shows that.
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try
        ' CATB15dLINKS.txt goes to SenderGroupBoxc. Each block creates a fresh WebRequest and sets
        ' no properties on it, so the default timeout of 100 seconds applies, and one slow server
        ' can delay every later block by up to that long.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15dLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesc As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesc <> "" Then
                                    ' Items are added one Items.Add call at a time as lines are
                                    ' read, so the list grows while the download is still in
                                    ' progress rather than in one batch at the end.
                                    PlayerControl.SenderGroupBoxc.Items.Add(Linesc)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(Linesc)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try
        ' CATB15eLINKS.txt goes to SenderGroupBoxd. Its count is written to PiclistboxLbQtyd at
        ' the end of the method.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15eLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            ' StreamReader with no encoding argument reads UTF-8 and switches
                            ' encoding if the response starts with a byte-order mark.
                            Dim Linesd As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesd <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(Linesd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(Linesd)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try
        ' CATB15fLINKS.txt goes to SenderGroupBoxE. The matching label at the end is
        ' PiclistboxLbQtye, with a lowercase suffix, and it still reads this list's count.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15fLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linese As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linese <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(Linese)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(Linese)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Reached for HTTP errors, network errors, DNS failures and read errors alike, because
            ' the handler catches Exception and does not inspect it.
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try
        ' CATB15gLINKS.txt goes to SenderGroupBoxF.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15gLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesf As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesf <> "" Then
                                    ' With skipping on, a file made only of blank lines adds
                                    ' nothing here, leaving the list as it was before the call.
                                    ' Unlike a failed download, this adds no placeholder either.
                                    PlayerControl.SenderGroupBoxF.Items.Add(Linesf)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(Linesf)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try
        ' CATB15hLINKS.txt goes to SenderGroupBoxG.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15hLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            ' ReadLine returns a line without its terminator, so the Trim here
                            ' removes only surrounding spaces and tabs, not line breaks.
                            Dim Linesg As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesg <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(Linesg)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(Linesg)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try
        ' CATB15iLINKS.txt goes to SenderGroupBoxH, the last of the capitalized targets. The
        ' remaining ones use lowercase suffixes.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15iLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesh As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesh <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(Linesh)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(Linesh)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try
        ' CATB15jLINKS.txt goes to SenderGroupBoxi.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15jLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesi As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesi <> "" Then
                                    ' Duplicate lines are not filtered, so a link that appears
                                    ' twice in the file appears twice in the list and counts twice
                                    ' in its label.
                                    PlayerControl.SenderGroupBoxi.Items.Add(Linesi)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(Linesi)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try
        ' CATB15kLINKS.txt goes to SenderGroupBoxj.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15kLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesj As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesj <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(Linesj)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(Linesj)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' An exception raised by Items.Add on the control itself would also land here and add
            ' the placeholder, because the Add calls sit inside the Try.
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try
        ' CATB15lLINKS.txt goes to SenderGroupBoxk.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15lLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesk As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesk <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(Linesk)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(Linesk)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try
        ' CATB15mLINKS.txt goes to SenderGroupBoxl.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15mLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesl As String = reader.ReadLine.Trim

                            ' With skipping off, a trailing newline at the very end of the file
                            ' does not produce an extra empty item, because EndOfStream becomes
                            ' True once the final terminator is consumed.
                            If skipBlankLines = True Then
                                If Linesl <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(Linesl)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(Linesl)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try
        ' CATB15nLINKS.txt goes to SenderGroupBoxm.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15nLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesm As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesm <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(Linesm)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(Linesm)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try
        ' CATB15oLINKS.txt goes to SenderGroupBoxn.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15oLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesn As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesn <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(Linesn)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(Linesn)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try
        ' CATB15pLINKS.txt goes to SenderGroupBoxo.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15pLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Lineso As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Lineso <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(Lineso)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(Lineso)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try
        ' CATB15qLINKS.txt goes to SenderGroupBoxp.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15qLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesp As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesp <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(Linesp)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(Linesp)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try
        ' CATB15rLINKS.txt goes to SenderGroupBoxq.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15rLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesq As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesq <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(Linesq)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(Linesq)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try
        ' CATB15sLINKS.txt goes to SenderGroupBoxr.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15sLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Linesr As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Linesr <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(Linesr)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(Linesr)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try
        ' Last download: CATB15tLINKS.txt goes to SenderGroupBoxs. After this block the method
        ' does no more network work and only refreshes labels.
        Try
            ' Get a data stream from the URL.
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15tLINKS.txt")
            Using response As System.Net.HttpWebResponse = req.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' Use the stream to read data from a stream reader.
                    Using reader As System.IO.StreamReader = New IO.StreamReader(stream)

                        ' Retrieve the data from the stream reader.
                        While Not reader.EndOfStream
                            Dim Liness As String = reader.ReadLine.Trim

                            If skipBlankLines = True Then
                                If Liness <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(Liness)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(Liness)
                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Even if every one of the twenty requests fails, each list still gains exactly one
            ' placeholder, so all twenty labels below show at least 1.
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try
        ' None of the downloads above writes to Scan's TransferGroupBox, so this label shows
        ' whatever that list holds when this line runs. The Integer count is converted implicitly
        ' to text, so 12 becomes "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' The labels are written only after all twenty blocks, so each shows the final count,
        ' including placeholders and any items present before the call. A list that held 3 items
        ' and then failed its download shows 4.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here the label suffix matches the list suffix (A to A, b to b), unlike the file
        ' names, which run one letter ahead.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye reads SenderGroupBoxE. The differing capitalization is harmless because
        ' VB matches identifiers without regard to case.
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
        ' Last pairing: PiclistboxLbQtys shows the count of SenderGroupBoxs, which was filled from
        ' CATB15tLINKS.txt.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

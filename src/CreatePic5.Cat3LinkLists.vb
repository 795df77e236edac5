' Downloads twenty fixed remote text files and fills twenty list controls on PlayerControl with
' their lines, one file per control, then writes each control's item count into a matching label.
' ReturnTextFromURLCat3 runs twenty independent Try blocks in a fixed order. Each block sends a
' synchronous request, reads the body line by line, trims every line and appends it to its
' control, optionally dropping lines that trim to nothing. A failure in one block is caught there,
' so later blocks still run and the failed control gets one placeholder entry. The count labels
' are set only after all downloads finish.
Option Compare Text

Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------------
    ' ROUTINE RETURNS DATA FROM A FILE
    '-----------------------------------------------------------------------------------------
    Sub ReturnTextFromURLCat3(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' First of twenty blocks that share one shape: create the request, wait in GetResponse
        ' until the server answers, then read the body as text. This block reads CAT3LINKS and
        ' fills SenderListBox. The nested Using statements dispose the reader, then the stream,
        ' then the response. They do this on normal exit and when an exception is thrown, before
        ' control reaches Catch. A non-success HTTP status makes GetResponse throw a WebException,
        ' so it takes the same Catch path as a network failure.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3LINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        ' EndOfStream is True once no more characters are available, which ends the
                        ' loop. An empty file adds nothing to the list and raises no exception, so
                        ' it gets no fallback entry and its count shows 0.
                        While Not reader.EndOfStream
                            Dim line As String
                            ' Because EndOfStream was checked just before, ReadLine returns a
                            ' string here rather than Nothing. It drops the line terminator, and
                            ' Trim then strips leading and trailing whitespace. Example: a body of
                            ' "  abc " newline "   " newline yields "abc" and then "".
                            ' Whitespace-only lines therefore become empty strings rather than
                            ' keeping their spaces.
                            line = reader.ReadLine().Trim
                            ' With skipBlankLines False, the default, every line is added,
                            ' including empty strings from blank or whitespace-only lines. With
                            ' True those are dropped. Tracing the example body above: False adds
                            ' two items, "abc" and "", while True adds one, "abc".
                            If Not skipBlankLines Then
                                ' Items.Add appends at the end and nothing clears the control
                                ' first. Calling this method twice lists every downloaded line
                                ' twice and doubles the count shown afterwards.
                                PlayerControl.SenderListBox.Items.Add(line)
                            Else
                                ' Option Compare Text makes this comparison ignore case, but
                                ' against an empty string it only tests whether anything is left
                                ' after Trim. Any line with at least one non-whitespace character
                                ' passes.
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception from creating the request, getting the response or reading the stream
            ' lands here. Lines added before a mid-read failure stay in the list, and this
            ' placeholder is appended after them, so a partial download shows its lines plus one
            ' extra entry. The exception object is not used further.
            PlayerControl.SenderListBox.Items.Add("linkdirectory.example")
        End Try

        ' From here on, the source file letter is one step ahead of the target control letter.
        ' CAT3bLINKS fills SenderGroupBoxA, CAT3cLINKS fills SenderGroupBoxb, and so on, ending
        ' with CAT3tLINKS filling SenderGroupBoxs. Each block has its own Try, so a failure in the
        ' previous block does not skip this one.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3bLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        ' Same loop as the first block; only the target control differs. A change
                        ' to trimming or blank-line handling has to be repeated in all twenty
                        ' loops, or the lists will treat the same input differently.
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Placeholder for SenderGroupBoxA when CAT3bLINKS cannot be fetched or read. It is
            ' added even when skipBlankLines is True, because that filter applies only inside the
            ' loop.
            PlayerControl.SenderGroupBoxA.Items.Add("linkdirectory.example")
        End Try

        ' CAT3cLINKS fills SenderGroupBoxb. StreamReader built from a stream alone decodes as
        ' UTF-8 and switches encoding if the body starts with a byte order mark. A file saved in
        ' another encoding without a mark may show altered characters in the list.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3cLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                ' Entries are stored as plain strings exactly as trimmed, so
                                ' whatever reads SenderGroupBoxb later receives the text
                                ' unchanged, without any parsing or validation here.
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("linkdirectory.example")
        End Try

        ' CAT3dLINKS fills SenderGroupBoxc. The download runs on whichever thread calls this
        ' method, and that thread also adds the items. The caller therefore has to be on the
        ' thread that owns PlayerControl's controls, and that thread stays busy for each download
        ' in turn.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3dLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback is one fixed string, the same in every block. A reader of the lists
            ' cannot tell from the entry which of the twenty files failed, only that the control
            ' holds the placeholder.
            PlayerControl.SenderGroupBoxc.Items.Add("linkdirectory.example")
        End Try

        ' CAT3eLINKS fills SenderGroupBoxd. The total wait is the sum of all twenty requests,
        ' because each GetResponse must finish or fail before the next block starts. A server that
        ' is slow to refuse connections stretches the whole method by that delay twenty times.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3eLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("linkdirectory.example")
        End Try

        ' CAT3fLINKS fills SenderGroupBoxE. The casing of control names varies from block to
        ' block, for example SenderGroupBoxE here and SenderGroupBoxb above. Visual Basic
        ' identifiers are case-insensitive, so each still binds to the control with those letters.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3fLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Placeholder for SenderGroupBoxE when CAT3fLINKS fails. A failure after some lines
            ' were read leaves those lines in place ahead of this entry.
            PlayerControl.SenderGroupBoxE.Items.Add("linkdirectory.example")
        End Try

        ' CAT3gLINKS fills SenderGroupBoxF, keeping the one-letter shift between file and control.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3gLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            ' Lines go into the control in file order, and duplicates are not
                            ' merged. A file that lists the same link twice produces two items and
                            ' adds 2 to the count label.
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("linkdirectory.example")
        End Try

        ' CAT3hLINKS fills SenderGroupBoxG. Adding or removing a block also means adding or
        ' removing its count assignment at the end, because the labels are paired by hand rather
        ' than by a loop.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3hLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("linkdirectory.example")
        End Try

        ' CAT3iLINKS fills SenderGroupBoxH, the last control in this run whose name ends in an
        ' upper-case letter.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3iLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            ' Only leading and trailing whitespace is trimmed. Spaces inside a
                            ' line stay, so "a b" is kept as one item with its inner space.
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("linkdirectory.example")
        End Try

        ' CAT3jLINKS fills SenderGroupBoxi. Note the separate file CAT3iLINKS went to
        ' SenderGroupBoxH, not to this control, because of the one-letter shift.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3jLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("linkdirectory.example")
        End Try

        ' CAT3kLINKS fills SenderGroupBoxj.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3kLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("linkdirectory.example")
        End Try

        ' CAT3lLINKS fills SenderGroupBoxk.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3lLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("linkdirectory.example")
        End Try

        ' CAT3mLINKS fills SenderGroupBoxl.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3mLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("linkdirectory.example")
        End Try

        ' CAT3nLINKS fills SenderGroupBoxm.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3nLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("linkdirectory.example")
        End Try

        ' CAT3oLINKS fills SenderGroupBoxn.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3oLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("linkdirectory.example")
        End Try

        ' CAT3pLINKS fills SenderGroupBoxo.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3pLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("linkdirectory.example")
        End Try

        ' CAT3qLINKS fills SenderGroupBoxp.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3qLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("linkdirectory.example")
        End Try

        ' CAT3rLINKS fills SenderGroupBoxq.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3rLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("linkdirectory.example")
        End Try

        ' CAT3sLINKS fills SenderGroupBoxr.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3sLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("linkdirectory.example")
        End Try

        ' CAT3tLINKS fills SenderGroupBoxs; this is the twentieth and last download. Its result is
        ' counted below together with all earlier ones.
        Try
            ' Create a web request for the specified URL. 
            Dim myHttpWebRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3tLINKS.txt")
            ' Send the web request and return the response. 
            Using myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                ' Get a stream to the response. 
                Using myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
                    ' Read the stream. 
                    Using reader As IO.StreamReader = New IO.StreamReader(myStream)
                        While Not reader.EndOfStream
                            Dim line As String
                            line = reader.ReadLine().Trim
                            If Not skipBlankLines Then
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            Else
                                If line <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Placeholder for the last control; after this Catch, control always continues to the
            ' count updates, whatever happened in the blocks.
            PlayerControl.SenderGroupBoxs.Items.Add("linkdirectory.example")
        End Try

        ' Counts are written only after all twenty blocks have run. Each label therefore reflects
        ' downloaded lines, placeholders and any items the control held before this call. This
        ' first label mirrors Scan.TransferGroupBox, which none of the blocks above add to, so it
        ' just refreshes whatever count that control already has.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Items.Count is an Integer placed into Text as its decimal string. Example, starting from
        ' an empty SenderListBox: a CAT3LINKS body with three non-empty lines and one blank line
        ' shows 4 with skipBlankLines False and 3 with True. A failed fetch shows 1, the
        ' placeholder alone.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here the labels follow the same letter pairing as the lists. PiclistboxLbQtyA
        ' counts SenderGroupBoxA, which was filled from CAT3bLINKS.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The label and list names differ in case, PiclistboxLbQtye and SenderGroupBoxE. Pairing
        ' is by letter only, since case does not distinguish identifiers in Visual Basic.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        ' PiclistboxLbQtyi counts SenderGroupBoxi, which holds CAT3jLINKS lines.
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        ' PiclistboxLbQtym counts SenderGroupBoxm, which holds CAT3nLINKS lines.
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        ' PiclistboxLbQtyq counts SenderGroupBoxq, which holds CAT3rLINKS lines.
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' Last pairing: PiclistboxLbQtys counts SenderGroupBoxs, filled from CAT3tLINKS in the
        ' twentieth block.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

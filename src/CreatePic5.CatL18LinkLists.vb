' Downloads twenty plain-text link lists over HTTPS, one after another, and appends each line to a
' matching list control on the PlayerControl form. It then writes each list's item count into that
' list's quantity label. Each download sits in its own Try block, so a failure in one adds a
' single fixed fallback entry to that list and the method moves on to the next file. The optional
' skipBlankLines flag decides whether lines that are empty after trimming are added or dropped.
' Nothing is cleared first, so a second call appends the same lines again and the counts grow with
' them. Option Compare Text makes string comparisons in this file case-insensitive, which does not
' change the empty-string test used below.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    '### RETURNTEXTFROMURL CATEGORY //gets text files with links from the web and adds each line to the listboxes

    Sub ReturnTextFromURLCATL18(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' First of twenty download blocks, and the only one that fills SenderListBox. The other
        ' nineteen repeat this exact shape and differ only in the file requested and the control
        ' that receives the lines.
        Try
            ' WebRequest.Create only builds the request object and sends nothing. A bad address,
            ' an unreachable host or a refused connection shows up at GetResponse on the next line
            ' and lands in this block's Catch.
            Dim linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATLINKS18.txt")
            ' GetResponse blocks the calling thread until the response headers arrive. It throws
            ' WebException for a failed connection or an error HTTP status such as 404, which
            ' skips the whole file and jumps straight to the fallback entry. The result is
            ' narrowed to HttpWebResponse, which holds here because the request is https.
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                ' The three nested Using blocks dispose the reader, then the stream, then the
                ' response, even when an exception escapes. That releases the connection before
                ' the next block opens its own request.
                Using content As Stream = webResponse.GetResponseStream
                    ' With no encoding argument, StreamReader honours a byte order mark if the
                    ' body has one and otherwise decodes the text as UTF-8.
                    Using textReader As New StreamReader(content)
                        ' EndOfStream is True only at the end of the stream. A last line with no
                        ' trailing newline is still read.
                        While Not textReader.EndOfStream
                            ' EndOfStream was False, so ReadLine returns a line rather than
                            ' Nothing and calling Trim on it is safe. Trim strips leading and
                            ' trailing whitespace, including a stray carriage return, so a line of
                            ' only spaces becomes empty. Example: a body of "  a  ", a blank line,
                            ' then "b" yields "a", "" and "b".
                            Dim stringToAdd As String = textReader.ReadLine.Trim

                            ' With skipBlankLines True, the example above adds two items, "a" and
                            ' "b". With False it adds three, the empty string becoming its own
                            ' row, and the count label at the end shows 3 instead of 2.
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    ' Items.Add changes a control owned by PlayerControl, so this
                                    ' method has to run on the thread that created that form. That
                                    ' same thread then waits on every network call here, one
                                    ' download at a time.
                                    PlayerControl.SenderListBox.Items.Add(stringToAdd)
                                End If
                            Else
                                ' Default path: every line is added, blank ones included, so the
                                ' row count equals the number of lines the reader produced.
                                PlayerControl.SenderListBox.Items.Add(stringToAdd)

                            End If


                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            ' Any exception from the request, the response or the reading loop ends up here. Lines
            ' already added before a mid-stream failure stay in the list, and this fixed entry
            ' goes after them, so a partial list ends with the fallback row. An empty body raises
            ' nothing, so it leaves the list unchanged and adds no fallback.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try

        ' The b file fills SenderGroupBoxA. From here on, each file letter feeds the control whose
        ' suffix is the previous letter, ending with the t file feeding SenderGroupBoxs.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18bLINKS.txt")
            ' Starts only after the first block's response was disposed. The twenty requests never
            ' overlap, so the total run time is the sum of all twenty downloads.
            Using webResponse As HttpWebResponse = Linktxt.GetResponse

                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    ' Only SenderGroupBoxA receives lines from this file.
                                    ' SenderListBox keeps whatever the first block gave it.
                                    PlayerControl.SenderGroupBoxA.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(stringToAdd)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' A failure here adds the fallback to SenderGroupBoxA only. Each Try catches its own
            ' exceptions, so the first block's outcome neither stops nor changes this one.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try

        ' The c file feeds SenderGroupBoxb. The blank-line rule and the fallback behave exactly as
        ' in the first block.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18cLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(stringToAdd)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' The fallback row counts toward SenderGroupBoxb's total, so after a failed download
            ' the label shows 1, not 0.
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try

        ' The d file feeds SenderGroupBoxc.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18dLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            ' The same trimming applies: a line holding only tabs or spaces
                            ' becomes "" and is dropped only when skipBlankLines is True.
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try

        ' The e file feeds SenderGroupBoxd.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18eLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' Only runs if the e download or its reading failed. A file that downloads but is
            ' empty leaves SenderGroupBoxd with no rows.
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try

        ' The f file feeds SenderGroupBoxE. VB resolves the uppercase suffix by case-insensitive
        ' name lookup, the same as the lowercase ones.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18fLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(stringToAdd)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try

        ' The g file feeds SenderGroupBoxF.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18gLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(stringToAdd)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try

        ' The h file feeds SenderGroupBoxG.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18hLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            ' Blank-line handling is decided per line, so one file can contribute
                            ' both kept and skipped lines in the same pass.
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(stringToAdd)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try

        ' The i file feeds SenderGroupBoxH.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18iLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try

        ' The j file feeds SenderGroupBoxi.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18jLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse

                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A line read before the failure stays in SenderGroupBoxi, and this row follows it.
            ' Example: two good lines, then a dropped connection, gives three rows and a label of
            ' 3.
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try

        ' The k file feeds SenderGroupBoxj.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18kLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try


        ' The l file feeds SenderGroupBoxk.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18lLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try

        ' The m file feeds SenderGroupBoxl.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18mLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try

        ' The n file feeds SenderGroupBoxm.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18nLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try

        ' The o file feeds SenderGroupBoxn.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18oLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try

        ' The p file feeds SenderGroupBoxo.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18pLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try

        ' The q file feeds SenderGroupBoxp.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18qLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try

        ' The r file feeds SenderGroupBoxq.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18rLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(stringToAdd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try

        ' The s file feeds SenderGroupBoxr.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18sLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(stringToAdd)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try

        ' The t file feeds SenderGroupBoxs. It is the last download before the labels are
        ' refreshed.
        Try
            Dim Linktxt As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18tLINKS.txt")
            Using webResponse As HttpWebResponse = Linktxt.GetResponse
                Using content As Stream = webResponse.GetResponseStream
                    Using textReader As New StreamReader(content)
                        While Not textReader.EndOfStream
                            Dim stringToAdd As String = textReader.ReadLine.Trim
                            If skipBlankLines Then
                                If stringToAdd <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(stringToAdd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(stringToAdd)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Once this block finishes, every one of the twenty lists holds at least one row,
            ' unless its download returned an empty body or skipBlankLines dropped every line.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try

        ' Refreshes the Scan form's quantity label from its TransferGroupBox. None of the
        ' downloads above add to that list, so this label only reflects what the list already
        ' held. The integer Count reaches Text through VB's implicit conversion, so 12 becomes
        ' "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        '##GROUPBOXTRANSFER
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Counts are read only after all twenty downloads have finished, so each label includes
        ' any fallback row and, when skipBlankLines is False, any blank rows. Because nothing is
        ' cleared at the start, a second call roughly doubles these numbers.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        ' The label suffixes are all lowercase while some controls use uppercase E, F, G and H.
        ' Each pair still resolves to the matching objects because VB member names are
        ' case-insensitive.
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
        ' The last pair, fed by the t file. Twenty labels are set in all: SenderListBox's label
        ' plus one for each of the nineteen group lists.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

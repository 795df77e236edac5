' Fills twenty list controls on PlayerControl with lines downloaded from fixed text files in one
' CATL12 web folder, then writes each list's item count into a matching quantity label. One method
' does all the work in order. Each file gets its own Try block that requests it, reads the
' response line by line, trims each line and appends it, so a failed download never stops the
' later ones. When a block fails, the list it was feeding gets one fallback entry instead. This
' code never clears the lists, so the counts written at the end include whatever the lists already
' held before the call.
Option Compare Text
Imports WMPLib
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.IO.Path
Imports System.IO
Imports System.Windows.Forms
Imports System.Net
Partial Public Class CreatePic5
    Inherits Form
#Region "Piclistboxes"
    ''' <summary>
    ''' Runs entirely on the calling thread. The twenty blocks below run one after another, and each
    ''' waits in GetResponse, so the total time is the sum of all twenty downloads. The labels only
    ''' change after the last block ends. skipBlankLines defaults to False, so a plain call keeps
    ''' empty lines as empty items. Because each line is trimmed first, a line holding only spaces
    ''' or tabs counts as blank when skipping is on.
    ''' </summary>
    Sub ReturnTextFromURLCATL12(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Each Try covers one file from request to last line. If an exception fires partway
        ' through reading, the lines already added stay in the list and the fallback entry is
        ' appended after them. For example, a connection that drops after three lines leaves four
        ' items.
        Try
            ' WebRequest.Create only builds the request object for the https scheme. Nothing goes
            ' over the network until GetResponse is called.
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATLINKS12.txt")
            ' GetResponse returns a WebResponse, and the implicit narrowing to HttpWebResponse
            ' compiles only with Option Strict off. A non-success status such as 404, or any
            ' network failure, raises a WebException that lands in the Catch below.
            Using resp As HttpWebResponse = req.GetResponse()
                ' The nested Using blocks dispose the reader, stream and response in reverse order
                ' when the loop ends or an exception escapes. This releases the connection before
                ' the next file's request begins.
                Using stream As Stream = resp.GetResponseStream()
                    ' Without an encoding argument, StreamReader decodes the body as UTF-8 and
                    ' honours a byte order mark if one is present.
                    Using tr As StreamReader = New StreamReader(stream)
                        ' EndOfStream is True once the reader has no more characters. An empty file
                        ' adds nothing and raises no error, so its list stays empty and its label
                        ' shows 0, with no placeholder.
                        While Not tr.EndOfStream
                            ' ReadLine drops the CR, LF or CRLF terminator, and a final line
                            ' without a terminator is still returned. Trim then removes
                            ' surrounding whitespace, so each entry starts and ends with non-space
                            ' text or is empty.
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                ' Option Compare Text makes this a text comparison. Since the line
                                ' is already trimmed, it only passes when at least one
                                ' non-whitespace character remains.
                                If (thisLine <> "") Then
                                    ' Items.Add appends without checking for duplicates, so a line
                                    ' that appears twice in the file shows twice and counts twice
                                    ' in the label.
                                    PlayerControl.SenderListBox.Items.Add(thisLine)
                                End If
                            Else
                                ' With skipping off, an empty trimmed line still becomes an item.
                                ' For example, a file of three lines with one blank gives three
                                ' items here, but only two with skipping on.
                                PlayerControl.SenderListBox.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' On any failure with the first file, exactly one fixed entry is appended. A failed
            ' download therefore shows a count of 1 plus any lines read before the failure, not 0.
            PlayerControl.SenderListBox.Items.Add("pr.gov")
        End Try
        ' The second file, suffix b, feeds SenderGroupBoxA. From here on, each file letter runs
        ' one step ahead of the list letter: file c goes to SenderGroupBoxb, and file t goes to
        ' SenderGroupBoxs.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12bLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            ' Same trimming and blank handling as the first block. Only the target
                            ' list and the file name change between blocks.
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' All nineteen lettered lists share this fallback text, which differs from the first
            ' list's. A failed lettered file therefore shows that one shared entry.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try
        ' File c fills SenderGroupBoxb. It follows the one-step offset and has its own independent
        ' Try, so a failure in file b does not skip it.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12cLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try
        ' File d fills SenderGroupBoxc. This block only starts once file c has fully finished or
        ' failed.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12dLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try
        ' File e fills SenderGroupBoxd. The label letter later matches this list's letter, not the
        ' file's.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12eLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try
        ' File f fills SenderGroupBoxE. VB identifiers are case-insensitive, so the capital E here
        ' names the same member however it is cased elsewhere.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12fLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try
        ' File g fills SenderGroupBoxF. Its fallback entry is added even if the list was already
        ' holding items from an earlier call.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12gLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try
        ' File h fills SenderGroupBoxG.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12hLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try
        ' File i fills SenderGroupBoxH. Under Option Strict off, a response that is not an
        ' HttpWebResponse would fail the cast and also land in this block's Catch.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12iLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try
        ' File j fills SenderGroupBoxi. Here the list letter switches to lower case, which VB
        ' treats the same as upper case.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12jLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try
        ' File k fills SenderGroupBoxj.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12kLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try
        ' File l fills SenderGroupBoxk. The file name's lower-case l is the file letter, and k is
        ' the list letter.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12lLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try
        ' File m fills SenderGroupBoxl.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12mLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try
        ' File n fills SenderGroupBoxm. Skipped blank lines never reach the list, so they never
        ' reach its count either.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12nLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try
        ' File o fills SenderGroupBoxn.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12oLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try
        ' File p fills SenderGroupBoxo.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12pLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try
        ' File q fills SenderGroupBoxp. A timeout on this request raises a WebException and yields
        ' just the fallback entry.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12qLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try
        ' File r fills SenderGroupBoxq.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12rLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try
        ' File s fills SenderGroupBoxr.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12sLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try
        ' File t, the last lettered file, fills SenderGroupBoxs. After this block every list has
        ' either its downloaded lines or its fallback entry.
        Try
            Dim req As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12tLINKS.txt")
            Using resp As HttpWebResponse = req.GetResponse()
                Using stream As Stream = resp.GetResponseStream()
                    Using tr As StreamReader = New StreamReader(stream)
                        While Not tr.EndOfStream
                            Dim thisLine As String = tr.ReadLine.Trim()
                            ' If there's nothing to skip, or the option to skip is disabled, add the line.
                            If (skipBlankLines) Then
                                If (thisLine <> "") Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(thisLine)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(thisLine)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try

        ' Nothing in this method adds to Scan's transfer list, so this label only shows whatever
        ' that list already held when the method ran.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts are read only after all twenty blocks finish, so each label shows the final size.
        ' That size includes empty items when skipping was off and any fallback entry. Assigning
        ' the Integer Count to Text relies on an implicit conversion to String.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Label letters follow list letters, not file letters. PiclistboxLbQtyA shows the size of
        ' the list filled from file b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The lower-case e in the label name pairs with SenderGroupBoxE. Because VB names ignore
        ' case, the difference in casing has no effect.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        ' PiclistboxLbQtyk shows the list filled from file l, keeping the one-step offset.
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' This last pair shows the list filled from file t. Calling the method again appends a
        ' second copy of every line, so every label here roughly doubles.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
#End Region

End Class

' Fills twenty link lists for category B2 by downloading twenty text files, one per list, and
' starts category B3 by handing twenty addresses to Scan's numbered readers. In the B2 method,
' each file is fetched and read line by line in a fixed order. Every line is trimmed, dropped when
' blank if the caller asks for that, and appended to its list; a failed fetch appends one
' placeholder entry instead. After all fetches, each list's item count is written into its
' matching quantity label. Nothing here clears a list first, so a repeated call appends to
' whatever is already there. Option Compare Text makes the file's string comparisons
' case-insensitive, which does not change the blank test.
Option Compare Text
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs twenty Try blocks in a fixed order, each fetching one file into one list. A failure in
    ''' one block is caught there, so the blocks after it still run. Once every block has finished,
    ''' the quantity labels are refreshed from the list counts. Each label therefore shows that
    ''' list's total after this call, counting items that were present before it and any placeholder
    ''' added on failure.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB2(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' The Catch sits outside the three Using blocks. Reader, stream and response are therefore
        ' already disposed when the placeholder is added, whether the failure came from creating
        ' the request, getting the response or reading partway through.
        Try


            ' This first, unlettered file goes to SenderListBox. The other nineteen files go to
            ' SenderGroupBox lists whose letter trails the file letter by one: for example, CATB2b
            ' feeds SenderGroupBoxA and CATB2c feeds SenderGroupBoxb.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2LINKS.txt")
            ' GetResponse blocks the calling thread until the server answers or the request fails.
            ' A connection failure or an error status surfaces as an exception and sends control
            ' to this block's Catch. The result is assigned straight to an HttpWebResponse, which
            ' is what an https request returns.
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' StreamReader built on a bare stream picks the encoding from a byte order
                    ' mark when one is present and otherwise reads the text as UTF-8.
                    Using reader As New System.IO.StreamReader(stream)
                        ' EndOfStream is True once the reader has nothing left, which ends the loop.
                        ' ReadLine is only called after EndOfStream reports False, so it always
                        ' returns a string here and Trim has something to work on.
                        While Not reader.EndOfStream
                            ' ReadLine strips the line terminator, whether LF or CRLF, and Trim
                            ' then removes leading and trailing whitespace. For example, "  abc  "
                            ' is stored as "abc", and a line of only spaces becomes empty and
                            ' counts as blank in the test below.
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
                                ' Worked case: a file with three entries and one empty line adds
                                ' three items when skipBlankLines is True. The same file adds four
                                ' items when it is False, the fourth being an empty item.
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' Blank lines are kept as empty items on this path, so they add to
                                ' the count shown in this list's quantity label at the end.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Any exception in this block, including one partway through reading, appends exactly
            ' one placeholder entry. Lines added before the failure stay in the list, so a partial
            ' read leaves those lines followed by the placeholder, and the count includes both.
            PlayerControl.SenderListBox.Items.Add("portal.example")
        End Try
        ' Each block declares its own request, response, stream and reader inside its Try, so the
        ' repeated names do not clash and nothing carries over from the previous block.
        Try


            ' CATB2b feeds SenderGroupBoxA, one letter behind the file name. This is the start of
            ' the offset that every later block keeps.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2bLINKS.txt")
            ' Response, stream and reader are nested as in the first block and are disposed
            ' innermost first when their Using blocks end, on success or on exception.
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
                                If line <> "" Then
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
            ' On failure, SenderGroupBoxA gets the single placeholder. Its label later shows one
            ' more than the number of lines read before the failure, or exactly 1 if nothing was
            ' read and the list started empty.
            PlayerControl.SenderGroupBoxA.Items.Add("portal.example")
        End Try
        Try


            ' CATB2c feeds SenderGroupBoxb, written with a lowercase letter.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2cLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            ' The placeholder text is the same in every block. A list holding it cannot be told
            ' apart, by text alone, from a file that itself contains that line.
            PlayerControl.SenderGroupBoxb.Items.Add("portal.example")
        End Try
        Try


            ' CATB2d feeds SenderGroupBoxc. Anyone adding, removing or reordering a block must
            ' keep this one-letter offset in step with the labels assigned at the end, or a label
            ' will count a different list from the one its file filled.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2dLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxc.Items.Add("portal.example")
        End Try
        Try


            ' CATB2e feeds SenderGroupBoxd.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2eLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxd.Items.Add("portal.example")
        End Try
        Try


            ' From here the list names switch to uppercase E, F, G and H while the file letters
            ' stay lowercase. Visual Basic identifiers are case-insensitive, so these names refer
            ' to the same controls that the label block below writes in lowercase.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2fLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxE.Items.Add("portal.example")
        End Try
        Try


            ' CATB2g feeds SenderGroupBoxF.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2gLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            ' A failure here touches only SenderGroupBoxF. Each list depends on its own block
            ' alone, so the lists before and after keep whatever their own fetches produced.
            PlayerControl.SenderGroupBoxF.Items.Add("portal.example")
        End Try
        Try


            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2hLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            ' Once the last line terminator has been consumed, EndOfStream reports
                            ' True. A file ending in a line break therefore does not add an extra
                            ' empty item for that final break.
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxG.Items.Add("portal.example")
        End Try
        Try


            ' CATB2i feeds SenderGroupBoxH, the last list named in uppercase.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2iLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxH.Items.Add("portal.example")
        End Try
        Try


            ' CATB2j feeds SenderGroupBoxi, and the list names are lowercase again from here on.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2jLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxi.Items.Add("portal.example")
        End Try
        Try


            ' CATB2k feeds SenderGroupBoxj.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2kLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            ' The placeholder is added only when an exception occurs. A reachable file that is
            ' empty, or holds only blank lines while skipBlankLines is True, adds nothing, so a
            ' list that started empty then shows a count of 0 rather than 1.
            PlayerControl.SenderGroupBoxj.Items.Add("portal.example")
        End Try
        Try


            ' CATB2l feeds SenderGroupBoxk.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2lLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxk.Items.Add("portal.example")
        End Try
        Try


            ' The nineteen lettered files b through t plus the unlettered file make twenty
            ' fetches. These match the twenty lists one to one: SenderListBox, SenderGroupBoxA,
            ' and SenderGroupBoxb through SenderGroupBoxs. CATB2m here feeds SenderGroupBoxl.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2mLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxl.Items.Add("portal.example")
        End Try
        Try


            ' CATB2n feeds SenderGroupBoxm.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2nLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxm.Items.Add("portal.example")
        End Try
        Try


            ' CATB2o feeds SenderGroupBoxn.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2oLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxn.Items.Add("portal.example")
        End Try
        Try


            ' CATB2p feeds SenderGroupBoxo, the last list whose label is written before the blank
            ' line in the label block.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2pLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxo.Items.Add("portal.example")
        End Try
        Try


            ' CATB2q feeds SenderGroupBoxp.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2qLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxp.Items.Add("portal.example")
        End Try
        Try


            ' CATB2r feeds SenderGroupBoxq.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2rLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxq.Items.Add("portal.example")
        End Try
        Try


            ' CATB2s feeds SenderGroupBoxr.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2sLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxr.Items.Add("portal.example")
        End Try
        Try


            ' CATB2t feeds SenderGroupBoxs in the last fetch. On failure, its placeholder is the
            ' final item appended before the counts are read.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATB2/CATB2tLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New System.IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' Add it to the listbox if we are not skipping lines OR we are skipping blank lines and the line is not blank. 
                            If (skipBlankLines = True) Then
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
            PlayerControl.SenderGroupBoxs.Items.Add("portal.example")
        End Try

        ' The Sender Group Box ---------------------------------------------------------------------------------------------------------  

        ' Get the Qty of pictures loaded into the listbox 
        ' ---------------------------------
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' Items.Count is an Integer, and assigning it to Text converts it to its decimal text, so
        ' a list of 12 items shows "12". Because no list is cleared, calling this method twice
        ' against unchanged files shows doubled counts.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Label letters follow the list letters, not the file letters. PiclistboxLbQtyA counts
        ' SenderGroupBoxA, which was filled from CATB2b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' PiclistboxLbQtye reads SenderGroupBoxE. The two names differ only in letter case, which
        ' Visual Basic ignores for identifiers.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        ' PiclistboxLbQtyi counts SenderGroupBoxi, which was filled from CATB2j.
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count

        ' All counts are read only after every fetch block has finished, so each one reflects its
        ' list as it stands at the end of this call.
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' SenderGroupBoxs, filled from CATB2t, is the last count written. Together with the label
        ' for SenderListBox, this gives one label per list, twenty in all.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


    End Sub

    ''' <summary>
    ''' Loads category B3 into the twenty link lists, one file per list, through Scan's numbered
    ''' readers; each reader also shows its list's count. The first file is the url given.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB3(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' The calls run one after another in numbered order. Each receives the same skipBlankLines
        ' value the caller passed in, so changing that argument affects all twenty reads alike.
        Scan.ReturnTextFromURL(url, skipBlankLines)
        ' These B3 addresses sit under a different folder from the B2 addresses above. The letter
        ' suffix rises by one with each numbered reader, from b for ReturnTextFromURL2 to t for
        ' ReturnTextFromURL20.
        Scan.ReturnTextFromURL2("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3bLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL3("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3cLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL4("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3dLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL5("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3eLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL6("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3fLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL7("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3gLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL8("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3hLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL9("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3iLINKS.txt", skipBlankLines)
        ' The reader's number equals the suffix letter's position in the alphabet. For example, b
        ' is 2, j is 10 (as in this call) and t is 20, so a new or reordered call must keep letter
        ' and number in step.
        Scan.ReturnTextFromURL10("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3jLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL11("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3kLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL12("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3lLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL13("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3mLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL14("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3nLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL15("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3oLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL16("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3pLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL17("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3qLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL18("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3rLINKS.txt", skipBlankLines)
        Scan.ReturnTextFromURL19("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3sLINKS.txt", skipBlankLines)
        ' This is the last reader call; only after it returns is Scan's transfer quantity label
        ' refreshed below.
        Scan.ReturnTextFromURL20("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3tLINKS.txt", skipBlankLines)
        ' This runs after all twenty calls have returned, so Scan's transfer quantity label shows
        ' the count in Scan.TransferGroupBox as it stands at that point.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
    End Sub

End Class

' Downloads twenty line-based text files over HTTPS, one after another, and appends each file's
' trimmed lines to a matching list on PlayerControl. It then writes every list's item count into a
' paired label. One method does all of this, and each download sits in its own Try block, so a
' failed request adds one fallback entry to that list and the method carries on with the next file
' instead of stopping. No list is cleared first, so repeated calls keep adding to the same lists.
' Option Compare Text makes string comparisons in this file case-insensitive, which has no effect
' on the blank-line test below.
Option Compare Text

Imports System
Imports System.Drawing
Imports System.Net
Imports System.String
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.Windows.forms
Imports system.drawing.Imaging

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "ReadTextFromUrlCATL19"

    ''' <summary>
    ''' Fills SenderListBox and then SenderGroupBoxA through SenderGroupBoxs from fixed addresses,
    ''' in that order, and then refreshes the count labels. Every request is synchronous, so the
    ''' caller waits for all twenty downloads in turn. Because it adds items to WinForms controls,
    ''' it must run on the thread that owns PlayerControl and Scan. With skipBlankLines False (the
    ''' default), an empty or whitespace-only line still becomes an empty item and counts toward the
    ''' totals. With True, such lines are dropped.
    ''' </summary>
    Sub ReturnTextFromURLCATL19(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Make HTTP reqest and return reponse stream 

        Try
            ' Creating the request sends nothing over the network. The connection is made inside
            ' GetResponse, so every network or server failure surfaces on the next line and is
            ' handled by this block's Catch.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATLINKS19.txt")
            ' GetResponse throws a WebException when the host is unreachable and when the server
            ' answers with a non-success status such as 404, so those cases skip the reader
            ' entirely and go to the Catch. Assigning the result to HttpWebResponse relies on an
            ' implicit narrowing conversion from WebResponse.
            Using response As HttpWebResponse = request.GetResponse
                ' The three nested Using blocks dispose the reader, stream and response in reverse
                ' order even if reading fails partway. This releases the connection before the
                ' next block opens a new one.
                Using stream As Stream = response.GetResponseStream
                    ' StreamReader with no encoding argument honours a byte order mark if one is
                    ' present and otherwise decodes the bytes as UTF-8.
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            ' EndOfStream is checked before ReadLine, so ReadLine does not return
                            ' Nothing here and calling Trim on its result is valid. Trim removes
                            ' leading and trailing whitespace: "  item  " is stored as "item", and
                            ' a line of only spaces becomes empty and counts as blank below.
                            Dim line = reader.ReadLine.Trim
                            ' This same filter is repeated in every one of the twenty loops, so
                            ' any change to it must be copied into all of them to keep the lists
                            ' consistent.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' Without filtering, each blank line adds an empty item. For
                                ' example, a file holding three entries and one empty line gives
                                ' this list four items and a count of 4.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception, including one thrown halfway through the read, adds this single
            ' fallback entry. Lines already added before the failure stay in the list, so a failed
            ' download always leaves at least one item. The fallback text for this first list
            ' differs from the one used by every later list.
            PlayerControl.SenderListBox.Items.Add("shopping.com")
        End Try
        ' Second download, feeding SenderGroupBoxA. From here on the letter in the file name runs
        ' one ahead of the list's letter: b fills A, c fills b, and so on until t fills s. A new
        ' file has to keep that pairing or its lines land in the wrong list.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19bLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            ' Every later list uses this same fallback text. A list showing only this entry with a
            ' count of 1 points to a failed download, unless the file itself held just that one
            ' line.
            PlayerControl.SenderGroupBoxA.Items.Add("directory.example")
        End Try

        ' Make HTTP reqest and return reponse stream 
        Try
            ' Third file, into SenderGroupBoxb. This block and each later one copy the first block
            ' exactly, apart from the address, the target list and the fallback text, so a fix to
            ' the reading logic belongs in every copy.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19cLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxb.Items.Add("directory.example")
        End Try
        Try
            ' Fourth file, into SenderGroupBoxc. Because each block has its own Try, a timeout
            ' here does not stop the following downloads. It does, however, delay them, since the
            ' requests run strictly one after another.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19dLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxc.Items.Add("directory.example")
        End Try
        Try
            ' Fifth file, into SenderGroupBoxd. The name in this address pairs a file lowercase e
            ' with a list written with a lowercase d; Option Compare Text does not affect member
            ' names, and VB identifiers are case-insensitive anyway.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19eLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxd.Items.Add("directory.example")
        End Try
        Try
            ' Sixth file, into SenderGroupBoxE. Items are appended after whatever the list already
            ' holds, so the order within the list is earlier calls' lines first, then this file's
            ' lines in file order.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19fLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxE.Items.Add("directory.example")
        End Try
        Try
            ' Seventh file, into SenderGroupBoxF. As in every block, a failure before the first
            ' line leaves only the fallback item, while a failure later leaves the partial lines
            ' followed by the fallback item.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19gLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxF.Items.Add("directory.example")
        End Try
        Try
            ' Eighth file, into SenderGroupBoxG.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19hLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxG.Items.Add("directory.example")
        End Try
        Try
            ' Ninth file, into SenderGroupBoxH.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19iLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxH.Items.Add("directory.example")
        End Try
        Try
            ' Tenth file, into SenderGroupBoxi.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19jLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxi.Items.Add("directory.example")
        End Try
        Try
            ' Eleventh file, into SenderGroupBoxj.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19kLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxj.Items.Add("directory.example")
        End Try
        Try
            ' Twelfth file, into SenderGroupBoxk. Its name uses a lowercase l, which is easy to
            ' misread as a digit when editing the address.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19lLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxk.Items.Add("directory.example")
        End Try
        Try
            ' Thirteenth file, into SenderGroupBoxl.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19mLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxl.Items.Add("directory.example")
        End Try
        Try
            ' Fourteenth file, into SenderGroupBoxm.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19nLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxm.Items.Add("directory.example")
        End Try

        ' Fifteenth file, into SenderGroupBoxn. This is the only download preceded by a blank
        ' line; it is otherwise the same as its neighbours.
        Try
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19oLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxn.Items.Add("directory.example")
        End Try
        Try
            ' Sixteenth file, into SenderGroupBoxo.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19pLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxo.Items.Add("directory.example")
        End Try
        Try
            ' Seventeenth file, into SenderGroupBoxp.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19qLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxp.Items.Add("directory.example")
        End Try
        Try
            ' Eighteenth file, into SenderGroupBoxq.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19rLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxq.Items.Add("directory.example")
        End Try
        Try
            ' Nineteenth file, into SenderGroupBoxr.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19sLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            PlayerControl.SenderGroupBoxr.Items.Add("directory.example")
        End Try
        Try
            ' Twentieth and last file, into SenderGroupBoxs. Once this block finishes, every list
            ' has received either its file's lines or at least one fallback entry.
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL19/CATL19tLINKS.txt")
            Using response As HttpWebResponse = request.GetResponse
                Using stream As Stream = response.GetResponseStream
                    Using reader As StreamReader = New StreamReader(stream)


                        ' Just dump the entire file into a list
                        While Not reader.EndOfStream
                            Dim line = reader.ReadLine.Trim
                            If skipBlankLines Then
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
            ' After this Catch, control always reaches the label updates, because no block
            ' rethrows. Even if all twenty downloads fail, the labels are refreshed, and each
            ' PlayerControl label then shows at least 1.
            PlayerControl.SenderGroupBoxs.Items.Add("directory.example")
        End Try

        ' This label is set from Scan.TransferGroupBox, which this method never fills, so it only
        ' reflects whatever that list already held. Assigning Items.Count, an Integer, to Text
        ' uses VB's implicit conversion to a decimal string, so 12 becomes "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts are read only after all downloads finish, so each label shows the list's full
        ' total, including items left from earlier calls and any fallback entry. For example, 15
        ' lines from this call plus 15 from a previous call show as 30.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The label and list names differ in letter case here (e versus E), which VB treats as the
        ' same spelling. Each label is still tied to exactly one list by these assignments.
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
        ' The last label pairs with SenderGroupBoxs, the list fed by the final file. Adding
        ' another file means adding its own Try block above and its own label assignment here, or
        ' that list's count will never be shown.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
#End Region
End Class

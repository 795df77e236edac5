' Fills twenty link lists on PlayerControl by downloading twenty plain-text files one after
' another, adding each trimmed line as an item, and then refreshing the count labels on
' PlayerControl and Scan. The single method runs every download on the calling thread in a fixed
' order. Each download sits in its own Try, so a failing file does not stop the rest; a failure
' adds one fallback entry to that file's list instead. Nothing is cleared first, so the lists and
' counts grow with each call. Option Compare Text makes string comparisons here case-insensitive,
' which leaves the blank-line test unchanged because it compares with the empty string.
Option Compare Text

Imports System.Net

Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography


Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "Category B"

#Region "Dropbox File Streaming"

#Region "Category B1-B10"


    ''' <summary>
    ''' Sends the first file to SenderListBox and each later file to a SenderGroupBox whose letter
    ''' is one behind the file's letter: file b goes to list A, c to b, and so on through t to s.
    ''' skipBlankLines decides whether lines that trim to nothing are kept as empty items. The call
    ''' waits until every request has finished or failed, and it returns nothing, so callers see its
    ''' effect only in the lists and in the count labels set at the end.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB10(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)


        ' An exception here affects only this list, and the next block still runs. Such an
        ' exception can come from an unreachable host, a timeout, or an error status, which
        ' GetResponse raises as a WebException. If the failure happens partway through reading,
        ' the lines already added stay and the fallback entry is added after them.
        Try

            ' WebRequest.Create picks the request type from the scheme, so this https address
            ' yields an HTTP request. No method, headers or timeout are set, so the library
            ' defaults apply, including a GET.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10LINKS.txt")
            ' GetResponse returns a WebResponse, which is converted here to HttpWebResponse. An
            ' https request yields that type, and a failed conversion would throw inside the Try
            ' and take the fallback path. The nested Using blocks dispose the reader, the stream
            ' and the response in reverse order, even when a line throws, so the connection is
            ' released before the next block sends its request.
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                ' GetResponseStream gives only the body. GetResponse has already thrown for an
                ' error status, so reaching this line means the server answered with success.
                Using stream As System.IO.Stream = response.GetResponseStream()
                    ' A StreamReader built without an encoding argument reads the body as UTF-8,
                    ' switching only if a byte-order mark says otherwise.
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        ' EndOfStream is True only at the end of the stream. While it is False,
                        ' ReadLine returns a line rather than Nothing, so the Trim that
                        ' follows is never called on Nothing.
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
                            If skipBlankLines Then
                                ' Trim has already removed leading and trailing white space, so a
                                ' line of only spaces or tabs reaches this test as the empty
                                ' string and is dropped. Example: for a body of "x", "   " and " y
                                ' ", True adds two items, "x" and "y", while False adds three, the
                                ' middle one empty.
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' With skipBlankLines False every line is kept, empty ones
                                ' included, so the items added match the file's line count. An
                                ' empty body adds nothing and no fallback, because EndOfStream is
                                ' True before the first read.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            ' The fallback is one placeholder entry per failed file. If the network is down and
            ' every GetResponse throws, each of the twenty lists gains one item, and each
            ' PlayerControl count label shows one more than before the call.
            PlayerControl.SenderListBox.Items.Add("startpage.example")

        End Try


        ' From the second file on, lines go to a SenderGroupBox instead of SenderListBox; here the
        ' file suffix b feeds SenderGroupBoxA. The same one-letter offset holds in every following
        ' block.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10bLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        ' This loop matches the first block's loop; only the target list differs.
                        ' A change to how lines are handled must be made in all twenty copies to
                        ' keep the lists consistent.
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' Duplicate lines are added as separate items, because nothing
                                    ' checks for an existing entry. A second call to this method
                                    ' adds the whole file again.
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

            ' A failure here leaves the SenderListBox items from the first block in place; no
            ' block undoes the work of an earlier one.
            PlayerControl.SenderGroupBoxA.Items.Add("startpage.example")

        End Try


        ' The file with suffix c fills SenderGroupBoxb.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10cLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            ' As in every catch here, the exception object is discarded, so the placeholder is the
            ' only trace on screen that this file could not be read.
            PlayerControl.SenderGroupBoxb.Items.Add("startpage.example")

        End Try


        ' The file with suffix d fills SenderGroupBoxc. Requests run one at a time and each waits
        ' for the previous body to be read or to fail, so the total wait is the sum over all
        ' twenty files.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10dLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxc.Items.Add("startpage.example")

        End Try


        ' The file with suffix e fills SenderGroupBoxd. Visual Basic identifiers ignore case, so
        ' upper- and lower-case list letters name the same member and only the letter matters.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10eLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxd.Items.Add("startpage.example")

        End Try

        ' The file with suffix f fills SenderGroupBoxE.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10fLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxE.Items.Add("startpage.example")

        End Try


        ' The file with suffix g fills SenderGroupBoxF.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10gLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxF.Items.Add("startpage.example")

        End Try


        ' The file with suffix h fills SenderGroupBoxG.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10hLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxG.Items.Add("startpage.example")

        End Try

        ' The file with suffix i fills SenderGroupBoxH, the last list written here with an
        ' upper-case letter.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10iLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxH.Items.Add("startpage.example")

        End Try


        ' The file with suffix j fills SenderGroupBoxi.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10jLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxi.Items.Add("startpage.example")

        End Try


        ' The file with suffix k fills SenderGroupBoxj.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10kLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxj.Items.Add("startpage.example")

        End Try


        ' The file with suffix l fills SenderGroupBoxk.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10lLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxk.Items.Add("startpage.example")

        End Try


        ' The file with suffix m fills SenderGroupBoxl.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10mLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxl.Items.Add("startpage.example")

        End Try


        ' The file with suffix n fills SenderGroupBoxm.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10nLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxm.Items.Add("startpage.example")

        End Try


        ' The file with suffix o fills SenderGroupBoxn.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10oLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxn.Items.Add("startpage.example")

        End Try


        ' The file with suffix p fills SenderGroupBoxo.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10pLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxo.Items.Add("startpage.example")

        End Try


        ' The file with suffix q fills SenderGroupBoxp.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10qLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxp.Items.Add("startpage.example")

        End Try


        ' The file with suffix r fills SenderGroupBoxq.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10rLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxq.Items.Add("startpage.example")

        End Try

        ' The file with suffix s fills SenderGroupBoxr.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10sLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxr.Items.Add("startpage.example")

        End Try


        ' The last file, with suffix t, fills SenderGroupBoxs, the twentieth list. Another file
        ' would need its own block, its own list and its own count label line below.
        Try

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10tLINKS.txt")
            Using response As System.Net.HttpWebResponse = request.GetResponse()
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        While (Not reader.EndOfStream)
                            'Read each line from file
                            Dim line As String = reader.ReadLine().Trim()
                            'Add each line to ListBox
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

            PlayerControl.SenderGroupBoxs.Items.Add("startpage.example")

        End Try

        ' Counts are read only after all twenty blocks have run, so each label includes items that
        ' were already in the list before the call, plus any fallback entries. Scan's label is set
        ' from Scan.TransferGroupBox, which this method does not fill; its count is refreshed
        ' alongside the others.
        Scan.TransferPiclistboxLbQty.Text = CStr(Scan.TransferGroupBox.Items.Count)
        ' CStr turns the Integer count into decimal text. For example, a file of 12 non-blank
        ' lines loaded into an empty SenderListBox shows "12".
        PlayerControl.PiclistboxLbQty1.Text = CStr(PlayerControl.SenderListBox.Items.Count)

        ' Each label's suffix matches its list's suffix, not its file's. PiclistboxLbQtyA shows
        ' the count of SenderGroupBoxA, which holds the file with suffix b.
        PlayerControl.PiclistboxLbQtyA.Text = CStr(PlayerControl.SenderGroupBoxA.Items.Count)
        PlayerControl.PiclistboxLbQtyb.Text = CStr(PlayerControl.SenderGroupBoxb.Items.Count)
        PlayerControl.PiclistboxLbQtyc.Text = CStr(PlayerControl.SenderGroupBoxc.Items.Count)
        PlayerControl.PiclistboxLbQtyd.Text = CStr(PlayerControl.SenderGroupBoxd.Items.Count)
        ' PiclistboxLbQtye is paired with SenderGroupBoxE. Since identifiers ignore case, this
        ' pairing follows the same letter rule as the rest.
        PlayerControl.PiclistboxLbQtye.Text = CStr(PlayerControl.SenderGroupBoxE.Items.Count)
        PlayerControl.PiclistboxLbQtyf.Text = CStr(PlayerControl.SenderGroupBoxF.Items.Count)
        PlayerControl.PiclistboxLbQtyg.Text = CStr(PlayerControl.SenderGroupBoxG.Items.Count)
        PlayerControl.PiclistboxLbQtyh.Text = CStr(PlayerControl.SenderGroupBoxH.Items.Count)
        PlayerControl.PiclistboxLbQtyi.Text = CStr(PlayerControl.SenderGroupBoxi.Items.Count)
        PlayerControl.PiclistboxLbQtyj.Text = CStr(PlayerControl.SenderGroupBoxj.Items.Count)

        ' The second run of labels, k to s, uses the same label-to-list pairing as the first run.
        PlayerControl.PiclistboxLbQtyk.Text = CStr(PlayerControl.SenderGroupBoxk.Items.Count)
        PlayerControl.PiclistboxLbQtyl.Text = CStr(PlayerControl.SenderGroupBoxl.Items.Count)
        PlayerControl.PiclistboxLbQtym.Text = CStr(PlayerControl.SenderGroupBoxm.Items.Count)
        PlayerControl.PiclistboxLbQtyn.Text = CStr(PlayerControl.SenderGroupBoxn.Items.Count)
        PlayerControl.PiclistboxLbQtyo.Text = CStr(PlayerControl.SenderGroupBoxo.Items.Count)
        PlayerControl.PiclistboxLbQtyp.Text = CStr(PlayerControl.SenderGroupBoxp.Items.Count)
        PlayerControl.PiclistboxLbQtyq.Text = CStr(PlayerControl.SenderGroupBoxq.Items.Count)
        PlayerControl.PiclistboxLbQtyr.Text = CStr(PlayerControl.SenderGroupBoxr.Items.Count)
        ' This is the last label, and its list is filled from the file with suffix t.
        PlayerControl.PiclistboxLbQtys.Text = CStr(PlayerControl.SenderGroupBoxs.Items.Count)




    End Sub



#End Region

#End Region

#End Region

End Class

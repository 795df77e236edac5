' Downloads twenty plain-text link lists from fixed web addresses and loads each one, line by
' line, into its own list control on PlayerControl. It then writes each control's item count into
' a matching label. ReturnTextFromURLCat8 runs the twenty downloads one after another, each in its
' own Try block, so a failed request affects only its own list, which receives a single
' placeholder entry instead of its lines. Items are appended to whatever the controls already
' hold, and nothing here clears them, so calling it twice adds every line again. The count labels
' are written only after all downloads finish, and Option Compare Text makes the string
' comparisons in this file case-insensitive.
Option Compare Text

Imports System.Runtime.InteropServices
Imports System
Imports System.IO
Imports System.IO.File
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports System.IO.FileStream
Imports System.IO.Path
Imports System.IO.FileInfo
Imports System.IO.FileAttributes
Imports System.Net
Imports System.Media
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "READ TEXTBOX LINES TO DOWNLOAD - URLCAT8"


    ''' <summary>
    ''' Fills the PlayerControl list controls from the downloads and then refreshes their count
    ''' labels. skipBlankLines decides whether lines that are empty after trimming are dropped or
    ''' kept as empty entries. Every request is synchronous, so the method returns only after all
    ''' twenty responses have been read or have failed, and the calling thread waits for that whole
    ''' time.
    ''' </summary>
    Public Sub ReturnTextFromURLCat8(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' This first block feeds SenderListBox. Each later block repeats the same steps against
        ' another file and another control, and none of them depends on an earlier one succeeding.
        Try
            ' WebRequest.Create picks the HTTP handler from the https scheme. No request is sent
            ' until GetResponse is called on the next line.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8LINKS.txt")
            ' GetResponse throws a WebException for connection failures and for non-success status
            ' codes such as 404, so those cases go straight to the Catch below rather than reading
            ' an error page into the list. The cast to HttpWebResponse holds because the address
            ' uses HTTP.
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                ' The nested Using blocks close the reader, the stream and the response in reverse
                ' order, even when an exception leaves the loop early, so a failed block does not
                ' leave its connection open.
                Using strm As Stream = Response.GetResponseStream()
                    ' StreamReader reads the body as UTF-8 by default and switches encoding if the
                    ' stream begins with a byte order mark.
                    Using reader As StreamReader = New StreamReader(strm)
                        ' EndOfStream is True at the end of the stream, so an empty file adds
                        ' nothing and the box stays empty unless the request itself fails.
                        While Not reader.EndOfStream
                            ' ReadLine cannot return Nothing here because EndOfStream was checked
                            ' first. Trim removes leading and trailing whitespace, so a line of
                            ' only spaces becomes "" and a line such as "  abc  " is stored as
                            ' "abc".
                            Dim line As String = reader.ReadLine().Trim()
                            ' With skipBlankLines True, a file holding "a", "", "b" yields two
                            ' items. With False it yields three, and the middle one is an empty
                            ' string.
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    ' Lines are added in file order and nothing removes
                                    ' duplicates, so a link repeated in the file appears as many
                                    ' times in the list.
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                ' This branch keeps empty lines, so a trailing blank line in the
                                ' file shows up as an empty last item and counts toward the label.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception in this block lands here and appends one placeholder entry, from a
            ' failed name lookup to a failure partway through reading. Lines added before a
            ' mid-read failure stay in the list, so the control can hold part of the file followed
            ' by the placeholder. On a total failure the list gets only the placeholder and its
            ' count becomes 1.
            PlayerControl.SenderListBox.Items.Add("portal.example")
        End Try

        ' This second file's name carries the suffix b, but its lines go to SenderGroupBoxA. From
        ' here on, each file's suffix letter is one step ahead of its target control's letter, so
        ' keep that offset when adding or moving a block.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8bLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    ' Both Add calls in a block and its Catch fallback must name
                                    ' the same control. Otherwise the lines and the placeholder
                                    ' for one file end up split across two lists.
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
            ' The placeholder for this file goes to SenderGroupBoxA, the same control its
            ' downloaded lines go to.
            PlayerControl.SenderGroupBoxA.Items.Add("portal.example")
        End Try

        ' Control names differ in letter case, such as SenderGroupBoxb here and SenderGroupBoxE
        ' later. Visual Basic identifiers are case-insensitive, so the case has no effect on which
        ' control is used.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8cLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            PlayerControl.SenderGroupBoxb.Items.Add("portal.example")
        End Try

        Try
            ' The file with suffix d fills SenderGroupBoxc, following the one-letter offset.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8dLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix e fills SenderGroupBoxd. A failure here still lets the
            ' remaining fifteen blocks run.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8eLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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

        ' The blocks run strictly in sequence. If one server stops responding, GetResponse waits
        ' for the request's default timeout before throwing, and that delays every block after it.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8fLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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

        ' Any change to trimming or blank-line handling has to be repeated in each block. Each
        ' block carries its own copy of the read loop and no helper is shared.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8gLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            PlayerControl.SenderGroupBoxF.Items.Add("portal.example")
        End Try

        Try
            ' The file with suffix h fills SenderGroupBoxG.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8hLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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

        ' Because the skip check runs after Trim, a line holding only tabs or spaces is treated
        ' exactly like an empty line.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8iLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix j fills SenderGroupBoxi.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8jLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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

        ' The file with suffix k fills SenderGroupBoxj.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8kLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            PlayerControl.SenderGroupBoxj.Items.Add("portal.example")
        End Try

        Try
            ' The file with suffix l fills SenderGroupBoxk.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8lLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix m fills SenderGroupBoxl.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8mLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix n fills SenderGroupBoxm.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8nLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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

        ' The file with suffix o fills SenderGroupBoxn.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8oLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix p fills SenderGroupBoxo.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8pLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix q fills SenderGroupBoxp.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8qLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix r fills SenderGroupBoxq.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8rLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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
            ' The file with suffix s fills SenderGroupBoxr.
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8sLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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

        ' This is the last download. The file with suffix t fills SenderGroupBoxs, the final
        ' control counted below.
        Try
            Dim Address As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8tLINKS.txt")
            Using Response As HttpWebResponse = CType(Address.GetResponse(), HttpWebResponse)
                Using strm As Stream = Response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(strm)
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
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

        ' TransferGroupBox on Scan is not filled by this method, so its label shows whatever that
        ' control already held at this point. Text is assigned an Integer, which Visual Basic
        ' converts to its decimal string, so 12 items become "12".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The counts are read only after every block has finished. A list that fell back shows 1,
        ' and a file with 5 non-blank lines loaded with skipBlankLines True shows 5, plus any
        ' items present before the call.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Each label is paired with the control of the same letter, A with A and b with b, through
        ' s with s. Unlike the file suffixes, there is no offset here. The mixed letter case in
        ' names such as PiclistboxLbQtye and SenderGroupBoxE does not matter.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        ' Each label line must name the same letter as the control whose count it copies. A
        ' mismatched pair would show another list's count without any error.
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
        ' This is the last label pair. Adding another list means a new download block above, with
        ' its own fallback, and a new label line here.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


    End Sub

#End Region


    
End Class

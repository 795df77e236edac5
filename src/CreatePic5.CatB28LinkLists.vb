' Fills twenty list controls on PlayerControl from text files downloaded over HTTPS, one file per
' list, then writes each list's item count into a matching label. The single method runs twenty
' independent Try blocks in a fixed order. Each block opens a web request, reads the response body
' line by line, trims every line and appends it to its list, with skipBlankLines deciding whether
' lines that trim to nothing are kept. A failure in any block is caught inside that block, adds
' one fallback entry to its list, and lets the next block run. Lists are appended to and never
' cleared here, and the count labels are written only after every download has finished or failed.
Option Compare Text
Imports System.IO
Imports System.Net
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form


#Region "READ LINK FILE"

    ''' <summary>
    ''' Runs synchronously: each GetResponse call blocks the calling thread until the server answers
    ''' or the request fails, so the total time is the sum of twenty round trips. Every block
    ''' requests its own fixed address, and skipBlankLines is the only argument that changes the
    ''' outcome. Example: a file holding the lines 'a', '  ', 'b' yields the items a, empty, b when
    ''' skipBlankLines is False, and a, b when it is True.
    ''' </summary>
    Sub ReturnTextFromURLCatB28(url As String, Optional skipBlankLines As Boolean = False)
        ' The first block fills SenderListBox from the file whose name has no letter suffix. Each
        ' later block shifts by one letter, so the file ending in b fills SenderGroupBoxA, c fills
        ' SenderGroupBoxb, and so on up to t filling SenderGroupBoxs.
        Try
            ' WebRequest.Create picks the HTTP implementation from the https scheme. Creating the
            ' request sends nothing; network traffic starts at GetResponse.
            Dim request2 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28LINKS.txt")
            ' GetResponse throws a WebException for connection failures and for error status codes
            ' such as 404 or 500, and the cast throws if the response is of another type; both
            ' land in the Catch below. The three resources are disposed in reverse order when the
            ' Using ends, which closes the connection even if adding an item throws. The
            ' StreamReader uses its default UTF-8 decoding unless the body starts with a byte
            ' order mark.
            Using Response As System.Net.HttpWebResponse = CType(request2.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                ' EndOfStream is True once the reader has no more characters, which ends the loop.
                ' A last line without a trailing newline is still read.
                While Not sr.EndOfStream
                    ' ReadLine strips the CR, LF or CRLF terminator and cannot return Nothing
                    ' here, because EndOfStream was checked first, so Trim always runs on a real
                    ' string. Trim also removes tabs and other leading or trailing white space, so
                    ' an entry such as '  x  ' is stored as 'x'.
                    Dim nextLine As String = sr.ReadLine().Trim()
                    ' Trimming happens before this test, so a line holding only spaces counts as
                    ' blank and is dropped when skipBlankLines is True.
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderListBox.Items.Add(nextLine)
                        End If
                    Else
                        ' With skipBlankLines False, blank lines become empty items and raise the
                        ' count shown in the matching label. A newline at the very end of the file
                        ' does not add an extra empty item, because EndOfStream is already True
                        ' after it.
                        PlayerControl.SenderListBox.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            ' Any exception from the request, the cast, the read or the Add ends up here and
            ' appends exactly one fallback entry. Lines added before a mid-stream failure stay in
            ' the list, with the fallback after them. Example: a read that fails after three lines
            ' leaves four items, and the label later shows 4.
            PlayerControl.SenderListBox.Items.Add("portal.example")
        End Try

        ' Each block below repeats the pattern above; only the request address and the target list
        ' differ. Keep the file letter and the list letter one apart when editing, because that
        ' offset is how every file is paired with its list.
        Try
            Dim request3 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28bLINKS.txt")
            ' The names Response, responseStream and sr recur in every block without clashing,
            ' because each is scoped to its own Using statement.
            Using Response As System.Net.HttpWebResponse = CType(request3.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxA.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxA.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            ' A failed download here affects only SenderGroupBoxA. This block still runs if the
            ' previous one threw, because every exception stays inside its own Try.
            PlayerControl.SenderGroupBoxA.Items.Add("portal.example")
        End Try

        ' No block reads another block's results, so reordering the blocks changes only the order
        ' in which the lists fill, not what any list receives.
        Try
            Dim request4 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28cLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request4.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxb.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxb.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            ' The fallback goes to SenderGroupBoxb, the list paired with the file ending in c,
            ' following the one-letter offset described above.
            PlayerControl.SenderGroupBoxb.Items.Add("portal.example")
        End Try

        Try
            Dim request5 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28dLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request5.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxc.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxc.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("portal.example")
        End Try

        Try
            Dim request6 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28eLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request6.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxd.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxd.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("portal.example")
        End Try

        Try
            Dim request7 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28fLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request7.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxE.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxE.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("portal.example")
        End Try

        Try
            Dim request8 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28gLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request8.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxF.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxF.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("portal.example")
        End Try

        Try
            Dim request9 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28hLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request9.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxG.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxG.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("portal.example")
        End Try


        ' Request variable numbering jumps from here on (request52, request54 and so on). These
        ' names are local to their Try blocks, so the numbers have no effect on behavior.
        Try
            Dim request52 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28iLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request52.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxH.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxH.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("portal.example")
        End Try


        ' From this block the target list letter is lower case again. SenderGroupBoxH was filled
        ' just above, and the sequence continues with i, j and k up to s.
        Try
            Dim request54 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28jLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request54.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxi.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxi.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("portal.example")
        End Try

        Try
            Dim request55 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28kLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request55.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxj.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxj.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("portal.example")
        End Try

        Try
            Dim request56 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28lLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request56.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxk.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxk.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("portal.example")
        End Try

        Try
            Dim request57 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28mLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request57.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxl.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxl.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("portal.example")
        End Try

        Try
            Dim request58 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28nLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request58.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxm.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxm.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("portal.example")
        End Try

        Try
            Dim request59 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28oLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request59.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxn.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxn.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("portal.example")
        End Try

        Try
            Dim request60 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28pLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request60.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxo.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxo.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("portal.example")
        End Try

        Try
            Dim request61 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28qLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request61.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxp.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxp.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("portal.example")
        End Try

        Try
            Dim request62 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28rLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request62.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxq.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxq.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("portal.example")
        End Try


        ' This block and the next fill SenderGroupBoxr and SenderGroupBoxs, the last two lists;
        ' their counts are the final two label assignments below.
        Try
            Dim request63 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28sLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request63.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxr.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxr.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("portal.example")
        End Try

        Try
            Dim request64 As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28tLINKS.txt")
            Using Response As System.Net.HttpWebResponse = CType(request64.GetResponse(), System.Net.HttpWebResponse), responseStream As Stream = Response.GetResponseStream(), sr As StreamReader = New StreamReader(responseStream)
                While Not sr.EndOfStream
                    Dim nextLine As String = sr.ReadLine().Trim()
                    If skipBlankLines = True Then
                        If nextLine <> "" Then
                            PlayerControl.SenderGroupBoxs.Items.Add(nextLine)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxs.Items.Add(nextLine)
                    End If
                End While
            End Using
        Catch ex As Exception
            ' After this block, a list is empty only if it had no items before the call and its
            ' download succeeded with no lines, or with only blank lines while skipBlankLines was
            ' True.
            PlayerControl.SenderGroupBoxs.Items.Add("portal.example")
        End Try

        ' This label takes its number from Scan.TransferGroupBox, which nothing in this method
        ' fills, so it reports whatever that list already held. Items.Count is an Integer assigned
        ' to a String property, and Visual Basic converts it implicitly, giving for example the
        ' text 12.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts include items that were in a list before this call, since no list is cleared.
        ' Calling the method twice against the same files doubles every number, for example 10
        ' becomes 20.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Label letters follow the list letters, not the file letters: PiclistboxLbQtyA reports
        ' SenderGroupBoxA, which was filled from the file ending in b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The label uses a lower-case e while the list uses SenderGroupBoxE. Visual Basic
        ' identifiers are case-insensitive, so only the letter itself pairs them.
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
        ' All labels are written after the downloads, so none shows a partial count taken while
        ' its list was still filling.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
#End Region


End Class

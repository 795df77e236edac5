' Downloads twenty line-based text files over HTTPS, one after another. The first file's trimmed
' lines are appended to SenderListBox on PlayerControl, and each other file's lines go to its own
' list, SenderGroupBoxA through SenderGroupBoxs. Each download has its own Try block, so a failing
' file only adds one fallback entry to its list and the remaining files are still fetched. When
' all downloads are done, every list's item count is written to a matching label, along with one
' label on Scan. Lists are never cleared here, so the counts include whatever the lists held
' before the call.
Option Compare Text

Imports System.IO
Imports System.Net
Imports System.Drawing.Text
Imports System.Security.AccessControl
Imports System.Math


Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "Reading TextFiles form AllCats Urls Using StreamReader"

#Region "CATL4"


    ''' <summary>
    ''' All twenty downloads run synchronously on the calling thread, so the total time is the sum
    ''' of the twenty requests. skipBlankLines applies to every file alike: True drops lines that
    ''' are empty after trimming, and False keeps them as empty-string items. With Option Compare
    ''' Text in effect, string comparisons with = in this method ignore case.
    ''' </summary>
    Sub ReturnTextFromURLCATL4(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' The Try covers creating the request, getting the response, reading and adding. Any
        ' exception from those steps, such as a WebException for a timeout or a refused
        ' connection, ends this file's reading and jumps to the Catch below.
        Try

            ' WebRequest.Create picks the handler from the URL scheme and returns an
            ' HttpWebRequest for an https address. The request keeps its default settings,
            ' including the default HttpWebRequest timeout of 100 seconds, so a server that never
            ' answers holds this step that long before the Catch runs.
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATLINKS4.txt")
            ' The nested Using blocks dispose the reader, then the stream, then the response. This
            ' happens both when reading finishes and when an exception leaves early, so the
            ' connection is released before the next file's request starts. DirectCast throws
            ' InvalidCastException if the response is not an HttpWebResponse, and that also lands
            ' in the Catch.
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                ' The response object must stay undisposed while its body stream is read, and the
                ' nesting order guarantees that.
                Using s As IO.Stream = response.GetResponseStream()

                    ' StreamReader created without an encoding argument reads UTF-8. It switches
                    ' encoding if the data starts with a byte order mark for another Unicode
                    ' encoding.
                    Using sr As New IO.StreamReader(s)

                        ' EndOfStream is True once no character is left. A file that downloads fine
                        ' but holds no lines adds nothing, and because nothing threw, no default
                        ' entry is added either, so that list keeps its count from before the
                        ' call.
                        Do While Not sr.EndOfStream

                            ' ReadLine ends a line at CR, LF or CR LF, and Trim strips leading and
                            ' trailing white space, so a line of only spaces or tabs becomes
                            ' empty. For example, text "a" CRLF CRLF "  b  " CRLF yields "a", ""
                            ' and "b". The final line break does not produce an extra empty line.
                            Dim temp As String = sr.ReadLine().Trim()

                            ' Trim has already run, so whitespace-only lines count as blank. For
                            ' the example above, True adds two items and False adds three, one of
                            ' them an empty string. Both branches add the same value; the only
                            ' difference is the Continue Do that skips the Add.
                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderListBox.Items.Add(temp)
                            Else
                                PlayerControl.SenderListBox.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Added only when an exception reached this Catch, and the exception itself is
            ' discarded. If reading failed partway, the lines already added stay and this entry
            ' follows them, so the list can hold part of the file plus the fallback. This fallback
            ' text differs from the one used by the other nineteen lists.
            PlayerControl.SenderListBox.Items.Add("sports.yahoo.com")
        End Try

        ' Each later block repeats the same pattern with a different file and target list. Every
        ' block runs even if the ones above failed, since each earlier failure was absorbed by its
        ' own Catch.
        Try

            ' CATL4bLINKS.txt feeds SenderGroupBoxA, and from here on each file's letter is one
            ' ahead of its list's letter. For example, CATL4cLINKS.txt goes to SenderGroupBoxb and
            ' CATL4tLINKS.txt to SenderGroupBoxs.
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4bLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxA.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Every SenderGroupBox list uses this same fallback text. After a complete network
            ' outage, all nineteen of them end with an identical single entry, and only
            ' SenderListBox shows a different one.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try

        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4cLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxb.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4dLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxc.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try


        Try

            ' Items are appended after whatever the list already holds. If the method runs again
            ' without the lists being cleared, every line is added a second time and the counts
            ' grow accordingly.
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4eLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxd.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try

        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4fLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxE.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try


        Try

            ' The order of the blocks fixes the order of the requests. A slow or unreachable
            ' server here delays SenderGroupBoxF and every list after it, but not the lists filled
            ' above.
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4gLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxF.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4hLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxG.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4iLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxH.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4jLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxi.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4kLINKS.txt")
            ' A server answering with an error status such as 404 makes GetResponse throw a
            ' WebException. A file missing on the server therefore yields only the fallback entry,
            ' not the text of an error page.
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxj.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4lLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxk.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4mLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxl.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4nLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxm.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4oLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxn.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4pLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxo.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4qLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxp.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try


        Try

            ' If this request fails before any line is read, SenderGroupBoxq grows by exactly one
            ' item, the fallback. Its label below then shows its previous count plus one.
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4rLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxq.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try


        Try

            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4sLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxr.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try


        Try

            ' This is the last download. Only after it completes or fails do the label updates
            ' below run, so the labels never show a half-finished set of lists.
            Dim request As System.Net.WebRequest = Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL4/CATL4tLINKS.txt")
            Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

                Using s As IO.Stream = response.GetResponseStream()

                    Using sr As New IO.StreamReader(s)

                        Do While Not sr.EndOfStream

                            Dim temp As String = sr.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If temp = "" Then Continue Do
                                PlayerControl.SenderGroupBoxs.Items.Add(temp)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(temp)
                            End If

                        Loop

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try

        ' Each integer Count is assigned to Text and shown in its decimal form; 12 items shows
        ' "12". This method adds nothing to TransferGroupBox on Scan, so its label only reflects
        ' what that list already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts are read after all downloads have finished. Each label includes the fallback
        ' entry when one was added, plus any items the list held before this call. Example: a list
        ' with 3 old items and a file of 5 non-blank lines shows 8; the same list with a failed
        ' download shows 4.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Visual Basic identifiers ignore case, so the mixed upper and lower case letters in these
        ' control names carry no meaning to the compiler.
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
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

#End Region

#End Region

End Class

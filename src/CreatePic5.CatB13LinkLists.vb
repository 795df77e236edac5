' Fills twenty lists on PlayerControl from twenty fixed text files fetched over HTTPS, then writes
' each list's item count into a matching label. The one method runs twenty self-contained Try
' blocks in a fixed order. Each block requests its file, reads it line by line, trims every line
' and appends it to its own list; if anything inside the block throws, it appends the fallback
' entry "home.example" to that list instead. Each block absorbs its own exception, so a failed
' download never stops the blocks after it. The count labels are written only once every block has
' finished. Option Compare Text makes string comparisons in this file, including the blank-line
' test, use text comparison instead of binary.
Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Blocks the caller for the whole run. Each GetResponse waits for its server's answer or
    ''' failure, and the twenty downloads happen one after another, so the total time is roughly the
    ''' sum of all of them. The optional flag decides whether lines that are empty after trimming
    ''' are kept; by default they are. Nothing here clears the lists first, so new lines are
    ''' appended to whatever they already hold, and a second call adds every line again.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB13(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Each Try block covers both the request and the reading loop.
        Try
            ' For an https address WebRequest.Create returns an HTTP request object, which is what
            ' lets the response be cast to HttpWebResponse on the next line. This first file, the
            ' only one without a letter after CATB13, feeds SenderListBox, whose count later goes
            ' to PiclistboxLbQty1.
            Dim request As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13LINKS.txt")
            ' GetResponse throws a WebException for error statuses such as 404 or 500, as well as
            ' for connection and name-resolution failures, so each of these lands in the Catch
            ' below. The Using blocks dispose the reader and the response before that Catch runs,
            ' whether the block ends normally or by an exception.
            Using response As HttpWebResponse = CType(request.GetResponse, HttpWebResponse)
                ' A StreamReader built on the stream alone decodes UTF-8 by default and switches
                ' encoding if the data begins with a byte order mark.
                Using reader As StreamReader = New StreamReader(response.GetResponseStream)
                    ' EndOfStream is True once the stream is at its end, so the loop stops there. A
                    ' file of zero bytes adds nothing at all and is not treated as a failure,
                    ' which leaves the box empty with a count of 0 rather than 1.
                    Do While Not reader.EndOfStream
                        ' ReadLine ends a line at a line feed, a carriage return or the pair
                        ' together, so files saved with either line-ending convention give the
                        ' same items. Trim then strips leading and trailing white space, which
                        ' turns a line of only spaces or tabs into an empty string.
                        Dim tmp As String = reader.ReadLine().Trim()
                        ' Worked example: a file whose lines are "alpha", "   " and "beta" adds
                        ' three items, the middle one empty, when the flag is False, and only
                        ' "alpha" and "beta" when it is True.
                        If skipBlankLines = True Then
                            If tmp <> "" Then
                                PlayerControl.SenderListBox.Items.Add(tmp)
                            End If
                        Else
                            ' With the flag off, empty strings become real items in the list and
                            ' are included in the count labels set at the end.
                            PlayerControl.SenderListBox.Items.Add(tmp)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            ' Any exception in this block, from creating the request through reading the last
            ' line, adds this one entry. If the failure comes partway through the file, the lines
            ' already added stay and the fallback follows them. For a list that started empty and
            ' whose request fails outright, the list holds just this entry and its label later
            ' shows 1.
            PlayerControl.SenderListBox.Items.Add("home.example")
        End Try
        ' Every block from here on repeats the first one for the next file. The file letter runs
        ' one step ahead of the box letter: the b file fills SenderGroupBoxA, the c file
        ' SenderGroupBoxb, and so on to the t file filling SenderGroupBoxs. Each block declares
        ' its own request, response, reader and line variables, so one block can be edited or
        ' removed without touching its neighbours.
        Try
            Dim request1 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13bLINKS.txt")
            Using response1 As HttpWebResponse = CType(request1.GetResponse, HttpWebResponse)
                Using reader1 As StreamReader = New StreamReader(response1.GetResponseStream)
                    Do While Not reader1.EndOfStream
                        ' The loop calls ReadLine only while EndOfStream is False, so ReadLine
                        ' returns a string here rather than Nothing and the Trim call always has a
                        ' line to work on.
                        Dim tmp1 As String = reader1.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp1 <> "" Then
                                ' The same box is named here, in the Else branch and in the Catch.
                                ' All three must change together, or this file's lines and its
                                ' fallback would end up in different lists.
                                PlayerControl.SenderGroupBoxA.Items.Add(tmp1)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxA.Items.Add(tmp1)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            ' Because the exception stops here, a failed b file still lets the c file block and
            ' every later one run.
            PlayerControl.SenderGroupBoxA.Items.Add("home.example")
        End Try
        Try
            ' The c file fills SenderGroupBoxb, reported through PiclistboxLbQtyb.
            Dim request2 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13cLINKS.txt")
            Using response2 As HttpWebResponse = CType(request2.GetResponse, HttpWebResponse)
                Using reader2 As StreamReader = New StreamReader(response2.GetResponseStream)
                    Do While Not reader2.EndOfStream
                        Dim tmp2 As String = reader2.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp2 <> "" Then
                                PlayerControl.SenderGroupBoxb.Items.Add(tmp2)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxb.Items.Add(tmp2)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("home.example")
        End Try
        Try
            Dim request3 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13dLINKS.txt")
            Using response3 As HttpWebResponse = CType(request3.GetResponse, HttpWebResponse)
                Using reader3 As StreamReader = New StreamReader(response3.GetResponseStream)
                    Do While Not reader3.EndOfStream
                        Dim tmp3 As String = reader3.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp3 <> "" Then
                                PlayerControl.SenderGroupBoxc.Items.Add(tmp3)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxc.Items.Add(tmp3)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("home.example")
        End Try
        Try
            ' The e file fills SenderGroupBoxd; the d label at the end reads its count.
            Dim request4 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13eLINKS.txt")
            Using response4 As HttpWebResponse = CType(request4.GetResponse, HttpWebResponse)
                Using reader4 As StreamReader = New StreamReader(response4.GetResponseStream)
                    Do While Not reader4.EndOfStream
                        Dim tmp4 As String = reader4.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp4 <> "" Then
                                PlayerControl.SenderGroupBoxd.Items.Add(tmp4)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxd.Items.Add(tmp4)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("home.example")
        End Try
        Try
            ' The f file fills SenderGroupBoxE. The box name uses a capital E while its label,
            ' PiclistboxLbQtye, uses a lower-case e, so search for both spellings when renaming.
            Dim request5 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13fLINKS.txt")
            Using response5 As HttpWebResponse = CType(request5.GetResponse, HttpWebResponse)
                Using reader5 As StreamReader = New StreamReader(response5.GetResponseStream)
                    Do While Not reader5.EndOfStream
                        Dim tmp5 As String = reader5.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp5 <> "" Then
                                PlayerControl.SenderGroupBoxE.Items.Add(tmp5)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxE.Items.Add(tmp5)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("home.example")
        End Try
        Try
            Dim request6 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13gLINKS.txt")
            Using response6 As HttpWebResponse = CType(request6.GetResponse, HttpWebResponse)
                Using reader6 As StreamReader = New StreamReader(response6.GetResponseStream)
                    Do While Not reader6.EndOfStream
                        Dim tmp6 As String = reader6.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp6 <> "" Then
                                PlayerControl.SenderGroupBoxF.Items.Add(tmp6)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxF.Items.Add(tmp6)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("home.example")
        End Try
        Try
            ' The h file fills SenderGroupBoxG, counted into PiclistboxLbQtyg.
            Dim request7 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13hLINKS.txt")
            Using response7 As HttpWebResponse = CType(request7.GetResponse, HttpWebResponse)
                Using reader7 As StreamReader = New StreamReader(response7.GetResponseStream)
                    Do While Not reader7.EndOfStream
                        Dim tmp7 As String = reader7.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp7 <> "" Then
                                PlayerControl.SenderGroupBoxG.Items.Add(tmp7)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxG.Items.Add(tmp7)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("home.example")
        End Try
        Try
            ' The i file fills SenderGroupBoxH, the last box with a capital letter, counted into
            ' PiclistboxLbQtyh.
            Dim request8 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13iLINKS.txt")
            Using response8 As HttpWebResponse = CType(request8.GetResponse, HttpWebResponse)
                Using reader8 As StreamReader = New StreamReader(response8.GetResponseStream)
                    Do While Not reader8.EndOfStream
                        Dim tmp8 As String = reader8.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp8 <> "" Then
                                PlayerControl.SenderGroupBoxH.Items.Add(tmp8)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxH.Items.Add(tmp8)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("home.example")
        End Try
        Try
            ' From the j file onward the box letters are lower case again: this block fills
            ' SenderGroupBoxi, counted into PiclistboxLbQtyi.
            Dim request9 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13jLINKS.txt")
            Using response9 As HttpWebResponse = CType(request9.GetResponse, HttpWebResponse)
                Using reader9 As StreamReader = New StreamReader(response9.GetResponseStream)
                    Do While Not reader9.EndOfStream
                        Dim tmp9 As String = reader9.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp9 <> "" Then
                                PlayerControl.SenderGroupBoxi.Items.Add(tmp9)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxi.Items.Add(tmp9)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("home.example")
        End Try
        Try
            Dim request10 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13kLINKS.txt")
            Using response10 As HttpWebResponse = CType(request10.GetResponse, HttpWebResponse)
                Using reader10 As StreamReader = New StreamReader(response10.GetResponseStream)
                    Do While Not reader10.EndOfStream
                        Dim tmp10 As String = reader10.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp10 <> "" Then
                                PlayerControl.SenderGroupBoxj.Items.Add(tmp10)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxj.Items.Add(tmp10)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("home.example")
        End Try
        Try
            ' The l file fills SenderGroupBoxk. A failure here adds the fallback only to that box
            ' and leaves boxes filled earlier untouched.
            Dim request11 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13lLINKS.txt")
            Using response11 As HttpWebResponse = CType(request11.GetResponse, HttpWebResponse)
                Using reader11 As StreamReader = New StreamReader(response11.GetResponseStream)
                    Do While Not reader11.EndOfStream
                        Dim tmp11 As String = reader11.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp11 <> "" Then
                                PlayerControl.SenderGroupBoxk.Items.Add(tmp11)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxk.Items.Add(tmp11)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("home.example")
        End Try
        Try
            Dim request12 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13mLINKS.txt")
            Using response12 As HttpWebResponse = CType(request12.GetResponse, HttpWebResponse)
                Using reader12 As StreamReader = New StreamReader(response12.GetResponseStream)
                    Do While Not reader12.EndOfStream
                        Dim tmp12 As String = reader12.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp12 <> "" Then
                                PlayerControl.SenderGroupBoxl.Items.Add(tmp12)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxl.Items.Add(tmp12)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("home.example")
        End Try
        Try
            ' The n file fills SenderGroupBoxm, counted into PiclistboxLbQtym.
            Dim request13 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13nLINKS.txt")
            Using response13 As HttpWebResponse = CType(request13.GetResponse, HttpWebResponse)
                Using reader13 As StreamReader = New StreamReader(response13.GetResponseStream)
                    Do While Not reader13.EndOfStream
                        Dim tmp13 As String = reader13.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp13 <> "" Then
                                PlayerControl.SenderGroupBoxm.Items.Add(tmp13)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxm.Items.Add(tmp13)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("home.example")
        End Try
        Try
            Dim request14 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13oLINKS.txt")
            Using response14 As HttpWebResponse = CType(request14.GetResponse, HttpWebResponse)
                Using reader14 As StreamReader = New StreamReader(response14.GetResponseStream)
                    Do While Not reader14.EndOfStream
                        Dim tmp14 As String = reader14.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp14 <> "" Then
                                PlayerControl.SenderGroupBoxn.Items.Add(tmp14)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxn.Items.Add(tmp14)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("home.example")
        End Try
        Try
            ' The p file fills SenderGroupBoxo, counted into PiclistboxLbQtyo.
            Dim request15 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13pLINKS.txt")
            Using response15 As HttpWebResponse = CType(request15.GetResponse, HttpWebResponse)
                Using reader15 As StreamReader = New StreamReader(response15.GetResponseStream)
                    Do While Not reader15.EndOfStream
                        Dim tmp15 As String = reader15.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp15 <> "" Then
                                PlayerControl.SenderGroupBoxo.Items.Add(tmp15)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxo.Items.Add(tmp15)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("home.example")
        End Try
        Try
            Dim request16 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13qLINKS.txt")
            Using response16 As HttpWebResponse = CType(request16.GetResponse, HttpWebResponse)
                Using reader16 As StreamReader = New StreamReader(response16.GetResponseStream)
                    Do While Not reader16.EndOfStream
                        Dim tmp16 As String = reader16.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp16 <> "" Then
                                PlayerControl.SenderGroupBoxp.Items.Add(tmp16)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxp.Items.Add(tmp16)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("home.example")
        End Try
        Try
            ' The r file fills SenderGroupBoxq, counted into PiclistboxLbQtyq.
            Dim request17 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13rLINKS.txt")
            Using response17 As HttpWebResponse = CType(request17.GetResponse, HttpWebResponse)
                Using reader17 As StreamReader = New StreamReader(response17.GetResponseStream)
                    Do While Not reader17.EndOfStream
                        Dim tmp17 As String = reader17.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp17 <> "" Then
                                PlayerControl.SenderGroupBoxq.Items.Add(tmp17)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxq.Items.Add(tmp17)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("home.example")
        End Try

        Try
            ' The s file fills SenderGroupBoxr, counted into PiclistboxLbQtyr.
            Dim request18 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13sLINKS.txt")
            Using response18 As HttpWebResponse = CType(request18.GetResponse, HttpWebResponse)
                Using reader18 As StreamReader = New StreamReader(response18.GetResponseStream)
                    Do While Not reader18.EndOfStream
                        Dim tmp18 As String = reader18.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp18 <> "" Then
                                PlayerControl.SenderGroupBoxr.Items.Add(tmp18)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxr.Items.Add(tmp18)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("home.example")
        End Try

        Try
            ' The t file is the last one fetched and fills SenderGroupBoxs; after its block ends,
            ' control moves on to the count labels.
            Dim request19 As WebRequest = WebRequest.Create("https://content.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13tLINKS.txt")
            Using response19 As HttpWebResponse = CType(request19.GetResponse, HttpWebResponse)
                Using reader19 As StreamReader = New StreamReader(response19.GetResponseStream)
                    Do While Not reader19.EndOfStream
                        Dim tmp19 As String = reader19.ReadLine().Trim()
                        If skipBlankLines = True Then
                            If tmp19 <> "" Then
                                PlayerControl.SenderGroupBoxs.Items.Add(tmp19)
                            End If
                        Else
                            PlayerControl.SenderGroupBoxs.Items.Add(tmp19)
                        End If
                    Loop
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("home.example")
        End Try

        ' TransferGroupBox on Scan gets no items in this method, so this label shows whatever
        ' count that box holds when this line runs. It sits before the PlayerControl labels, but
        ' none of these assignments depends on another, so their order can change freely.
        Scan.TransferPiclistboxLbQty.Text = CStr(Scan.TransferGroupBox.Items.Count)

        ' Counts are read only after all twenty blocks, so each label covers the downloaded lines,
        ' any fallback entry and any items already in the list before the call. CStr gives the
        ' count as decimal text; for example, 12 items become "12".
        PlayerControl.PiclistboxLbQty1.Text = CStr(PlayerControl.SenderListBox.Items.Count)
        PlayerControl.PiclistboxLbQtyA.Text = CStr(PlayerControl.SenderGroupBoxA.Items.Count)
        PlayerControl.PiclistboxLbQtyb.Text = CStr(PlayerControl.SenderGroupBoxb.Items.Count)
        PlayerControl.PiclistboxLbQtyc.Text = CStr(PlayerControl.SenderGroupBoxc.Items.Count)
        PlayerControl.PiclistboxLbQtyd.Text = CStr(PlayerControl.SenderGroupBoxd.Items.Count)
        PlayerControl.PiclistboxLbQtye.Text = CStr(PlayerControl.SenderGroupBoxE.Items.Count)
        PlayerControl.PiclistboxLbQtyf.Text = CStr(PlayerControl.SenderGroupBoxF.Items.Count)
        PlayerControl.PiclistboxLbQtyg.Text = CStr(PlayerControl.SenderGroupBoxG.Items.Count)
        PlayerControl.PiclistboxLbQtyh.Text = CStr(PlayerControl.SenderGroupBoxH.Items.Count)
        PlayerControl.PiclistboxLbQtyi.Text = CStr(PlayerControl.SenderGroupBoxi.Items.Count)
        PlayerControl.PiclistboxLbQtyj.Text = CStr(PlayerControl.SenderGroupBoxj.Items.Count)
        PlayerControl.PiclistboxLbQtyk.Text = CStr(PlayerControl.SenderGroupBoxk.Items.Count)
        PlayerControl.PiclistboxLbQtyl.Text = CStr(PlayerControl.SenderGroupBoxl.Items.Count)
        PlayerControl.PiclistboxLbQtym.Text = CStr(PlayerControl.SenderGroupBoxm.Items.Count)
        PlayerControl.PiclistboxLbQtyn.Text = CStr(PlayerControl.SenderGroupBoxn.Items.Count)
        PlayerControl.PiclistboxLbQtyo.Text = CStr(PlayerControl.SenderGroupBoxo.Items.Count)
        PlayerControl.PiclistboxLbQtyp.Text = CStr(PlayerControl.SenderGroupBoxp.Items.Count)
        PlayerControl.PiclistboxLbQtyq.Text = CStr(PlayerControl.SenderGroupBoxq.Items.Count)
        PlayerControl.PiclistboxLbQtyr.Text = CStr(PlayerControl.SenderGroupBoxr.Items.Count)
        ' This last label pairs with the t file's box. Each label is tied to its list only by its
        ' line in this run, so renaming a list means updating its line here as well.
        PlayerControl.PiclistboxLbQtys.Text = CStr(PlayerControl.SenderGroupBoxs.Items.Count)
    End Sub

End Class

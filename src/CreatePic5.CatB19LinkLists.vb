' Fills twenty picture-link lists on PlayerControl from twenty remote text files, one file per
' list, then refreshes the labels that show each list's item count. Every download sits in its own
' Try block, so a failure affects only its own list, which gets one fixed fallback entry, and the
' next block still runs. Each block reads its response line by line through nested Using
' statements, trimming each line and appending it to the target list, optionally skipping empty
' ones. The labels are set once, after all twenty blocks. Option Compare Text makes string
' comparisons in this file case-insensitive.
Option Compare Text

#Region "Imports"

Imports System.IO
Imports System.Net

#End Region

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Runs synchronously: each GetResponse call blocks until its server answers or fails, with no
    ''' timeout set here, so the request's default applies. The twenty requests run one after
    ''' another, so the caller waits for all of them in sequence. Nothing is cleared before adding,
    ''' so calling this twice appends every line a second time, and each label then shows the
    ''' doubled count. skipBlankLines only decides whether lines that are empty after trimming
    ''' become list items. It has no effect on the fallback entry.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB19(ByVal url As String, _
    Optional ByVal skipBlankLines As Boolean = False)
        ' Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19LINKS.txt")
            ' GetResponse returns a WebResponse, and assigning it to HttpWebResponse is an
            ' implicit narrowing conversion. If the response is of another type, that conversion
            ' throws InvalidCastException, which lands in the Catch below like any network error.
            ' An HTTP error status makes GetResponse throw a WebException before any line is read,
            ' so in that case the list gets only the fallback entry.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                ' The Using blocks close in reverse order (reader, then stream, then response).
                ' They also close when an exception jumps to the Catch, so a failed read does not
                ' keep the response open.
                Using UNF As Stream = INFO.GetResponseStream()
                    ' A StreamReader built with no encoding argument decodes as UTF-8, and
                    ' switches encoding if the stream starts with a byte order mark.
                    Using SNF As StreamReader = New StreamReader(UNF)
                        ' EndOfStream being False means at least one character is left. ReadLine
                        ' on the next line therefore returns text rather than Nothing, and Trim is
                        ' safe to call on it.
                        While Not SNF.EndOfStream

                            ' Trim removes leading and trailing white space, so "  abc  " is
                            ' stored as "abc". A line holding only spaces or tabs becomes "",
                            ' which the blank check below then treats as empty.
                            Dim HNF As String = SNF.ReadLine().Trim()

                            ' Worked case: a file of ten lines, two of them blank, adds eight
                            ' items when skipBlankLines is True. With it False, all ten are added,
                            ' and the two blanks become empty rows that also count in the list's
                            ' label.
                            If skipBlankLines = True Then
                                ' Because of the Trim above, this test also drops lines that held
                                ' only white space, not just truly empty ones. Option Compare Text
                                ' makes no difference when comparing against an empty string.
                                If HNF <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(HNF)
                                End If

                            Else
                                ' Default path (skipBlankLines False): every line is kept, so
                                ' empty entries can sit between links in the list.
                                PlayerControl.SenderListBox.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using


        Catch ex As Exception
            ' Any exception in this Try ends up here, whether from creating the request, getting
            ' the response or reading. Lines read before the failure stay in the list, and this
            ' fallback entry is appended after them. For example, if the connection drops after
            ' three lines, SenderListBox gains four items: those three plus this one. The
            ' exception itself is neither kept nor reported.
            PlayerControl.SenderListBox.Items.Add("linkbank.example")
        End Try

        '2 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19bLINKS.txt")
            ' Second file, same pattern as the first block, but its lines go to SenderGroupBoxA.
            ' From here on, each file's letter suffix is one step ahead of its list's letter: file
            ' b feeds list A, file c feeds list b, and so on up to file t feeding list s.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        ' As in the first block, an empty file adds nothing and raises no error,
                        ' so SenderGroupBoxA simply keeps what it already had.
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    ' Only this target list differs from the first block. When
                                    ' copying a block to add a list, the target list, the fallback
                                    ' list and the label line at the end all need the same name.
                                    PlayerControl.SenderGroupBoxA.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            ' Reached independently of the first block: if both downloads fail, SenderListBox and
            ' SenderGroupBoxA each get one fallback entry.
            PlayerControl.SenderGroupBoxA.Items.Add("linkbank.example")
        End Try

        '3 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19cLINKS.txt")
            ' The third file feeds SenderGroupBoxb. List names mix capital and lowercase letters
            ' (A, b, c, d, E, F, G, H, then i to s), and each block must name the list exactly as
            ' it is paired in the label updates at the end.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            ' Fallback for SenderGroupBoxb. Its label PiclistboxLbQtyb is only updated at the very
            ' end of the method, and the fallback entry is counted there.
            PlayerControl.SenderGroupBoxb.Items.Add("linkbank.example")
        End Try

        '4 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19dLINKS.txt")
            ' The fourth file feeds SenderGroupBoxc, whose count is shown in PiclistboxLbQtyc.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            ' As in every block, the fallback is added once per failed download, not once per
            ' failed line, because the exception leaves the read loop at once.
            PlayerControl.SenderGroupBoxc.Items.Add("linkbank.example")
        End Try

        '5 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19eLINKS.txt")
            ' The fifth file feeds SenderGroupBoxd.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("linkbank.example")
        End Try

        '6 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19fLINKS.txt")
            ' The sixth file feeds SenderGroupBoxE (capital E), whose count is shown by the
            ' lowercase-named label PiclistboxLbQtye.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            ' A failure here does not stop the seventh download; control simply continues with the
            ' next Try.
            PlayerControl.SenderGroupBoxE.Items.Add("linkbank.example")
        End Try

        '7 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19gLINKS.txt")
            ' The seventh file feeds SenderGroupBoxF.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("linkbank.example")
        End Try

        '8 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19hLINKS.txt")
            ' The eighth file feeds SenderGroupBoxG.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("linkbank.example")
        End Try

        '9 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19iLINKS.txt")
            ' The ninth file feeds SenderGroupBoxH, the last list named with a capital letter; the
            ' remaining lists use lowercase i through s.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            ' Items read before an error remain in SenderGroupBoxH ahead of this entry, just as in
            ' the earlier blocks.
            PlayerControl.SenderGroupBoxH.Items.Add("linkbank.example")
        End Try

        '10 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19jLINKS.txt")
            ' The tenth file feeds SenderGroupBoxi.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("linkbank.example")
        End Try

        '11 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19kLINKS.txt")
            ' The eleventh file feeds SenderGroupBoxj.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("linkbank.example")
        End Try

        '12 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19lLINKS.txt")
            ' The twelfth file feeds SenderGroupBoxk.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        ' The loop has no line limit, so every line of a long file becomes an item
                        ' in SenderGroupBoxk.
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("linkbank.example")
        End Try

        '13 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19mLINKS.txt")
            ' The thirteenth file feeds SenderGroupBoxl.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("linkbank.example")
        End Try

        '14 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19nLINKS.txt")
            ' The fourteenth file feeds SenderGroupBoxm.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("linkbank.example")
        End Try

        '15 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19oLINKS.txt")
            ' The fifteenth file feeds SenderGroupBoxn.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("linkbank.example")
        End Try

        '16 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19pLINKS.txt")
            ' The sixteenth file feeds SenderGroupBoxo.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("linkbank.example")
        End Try

        '17 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19qLINKS.txt")
            ' The seventeenth file feeds SenderGroupBoxp.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("linkbank.example")
        End Try

        '18 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19rLINKS.txt")
            ' The eighteenth file feeds SenderGroupBoxq.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("linkbank.example")
        End Try

        '19 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19sLINKS.txt")
            ' The nineteenth file feeds SenderGroupBoxr.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("linkbank.example")
        End Try

        '20 Add from online "bank" of picture links 
        Try
            ' Ok.. this line creates the network / webrequest
            Dim UMF As WebRequest = WebRequest.Create("https://files.example/u/00000000/Browse/CATEGORIES/CATB19/CATB19tLINKS.txt")
            ' The twentieth and last file, suffix t, feeds SenderGroupBoxs. After this block the
            ' method goes straight to the label updates.
            Using INFO As HttpWebResponse = UMF.GetResponse()
                Using UNF As Stream = INFO.GetResponseStream()
                    Using SNF As StreamReader = New StreamReader(UNF)
                        While Not SNF.EndOfStream

                            Dim HNF As String = SNF.ReadLine().Trim()

                            If skipBlankLines = True Then
                                If HNF <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(HNF)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(HNF)
                            End If
                        End While
                    End Using

                End Using

            End Using

        Catch ex As Exception
            ' As with every other fallback, this entry comes after any lines read before the
            ' error, and it is counted in PiclistboxLbQtys below.
            PlayerControl.SenderGroupBoxs.Items.Add("linkbank.example")
        End Try


        ' TransferGroupBox on Scan is not filled anywhere in this method; this line only copies
        ' its current item count into the label. The Integer count is converted to text
        ' implicitly, so 37 items shows as "37".
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' Each count includes items that were present before the call, plus blank entries and
        ' fallback entries. For example, a list that held 5 items and whose download failed shows
        ' 6.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here the labels follow the lists' letters (label A for SenderGroupBoxA, label b for
        ' SenderGroupBoxb, and so on), so they are one letter behind the file suffixes used above.
        ' Label 1 pairs with SenderListBox.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The labels use lowercase e to h while their lists use capitals E to H; the pairing still
        ' goes by letter.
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
        ' Last pair: SenderGroupBoxs is filled by the twentieth download, so its label is the
        ' final count set.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class

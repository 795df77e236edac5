Option Compare Text
Imports System.Net
Imports System.IO
Imports System.Drawing.Drawing2D
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the CATL2 link lists from online text files into the player's list boxes.
    ''' </summary>
    ''' <param name="url">Not used; the list addresses are fixed.</param>
    ''' <param name="skipBlankLines">Determines whether to skip blank lines.</param>
    Public Sub ReturnTextFromURLCATL2(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Each list has its own Try, so an unreadable file only puts the fallback entry into its
        ' own list, and the remaining files are still read. The twenty requests run one after
        ' another on the calling thread, so the caller waits until every one has finished or
        ' failed.
        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATLINKS2.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    ' EndOfStream is True only at the end of the stream, so a file ending in a line
                    ' break yields no extra empty entry. An empty file adds nothing and takes no
                    ' fallback, so the list keeps whatever it held before.
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                ' Trim has already run, so a line holding only spaces or tabs
                                ' counts as blank here and is dropped too.
                                If nextLine <> "" Then
                                    ' SenderListBox takes the lines of CATLINKS2.txt, the only
                                    ' file outside the lettered CATL2 naming.
                                    PlayerControl.SenderListBox.Items.Add(nextLine)
                                End If

                            Else
                                ' With skipBlankLines False, empty lines go in as empty entries
                                ' and count toward the label. A file with three links and two
                                ' blank lines shows 5.
                                PlayerControl.SenderListBox.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception in this block lands here. That covers a failed request, an HTTP error
            ' status (which GetResponse raises as a WebException) and a read error part way
            ' through the file. Lines added before a mid-read failure stay in the list, and this
            ' entry is appended after them.
            PlayerControl.SenderListBox.Items.Add("howstuffworks.com")
        End Try


        ' From here on each file's letter is one step ahead of the list it fills. CATL2bLINKS goes
        ' into SenderGroupBoxA, CATL2cLINKS into SenderGroupBoxb, and so on up to CATL2tLINKS into
        ' SenderGroupBoxs. A block added or moved has to keep this shift, or its lines land in the
        ' neighbouring list.
        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2bLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    ' The reader decodes as UTF-8 unless the data starts with a byte order mark. A
                    ' charset declared by the server is not used here.
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    ' The Trim above means entries are stored without surrounding
                                    ' whitespace, so "  a.example  " and "a.example" become
                                    ' identical items.
                                    PlayerControl.SenderGroupBoxA.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every SenderGroupBox list falls back to this same entry, while SenderListBox above
            ' gets a different one. A list showing only this entry may mean its file failed to
            ' load.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try

        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2cLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2dLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2eLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2fLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2gLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2hLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2iLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2jLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2kLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try


        ' The shift still holds past the middle of the alphabet: CATL2lLINKS fills
        ' SenderGroupBoxk, and CATL2mLINKS in the next block fills SenderGroupBoxl.
        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2lLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2mLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2nLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2oLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2pLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2qLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2rLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try


        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2sLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try


        ' This is the last file, CATL2tLINKS, and it fills SenderGroupBoxs. No list is paired with
        ' a file letter of its own.
        Try


            ' Call the first Web request.
            Dim request1 As WebRequest = WebRequest.Create( _
                "https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2tLINKS.txt")

            ' Get the response from the Internet resource.
            Using response1 As HttpWebResponse = request1.GetResponse()
                ' Read the stream from the resource.
                Using stream1 As Stream = response1.GetResponseStream()
                    Using sReader1 As StreamReader = New StreamReader(stream1)

                        ' Read the stream from the Internet resource while.
                        While Not sReader1.EndOfStream

                            ' Read each line of the stream.
                            Dim nextLine As String = sReader1.ReadLine().Trim()

                            ' Add each line to the listbox.
                            If skipBlankLines = True Then

                                If nextLine <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(nextLine)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(nextLine)
                            End If

                        End While

                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try



        ' TransferGroupBox is not filled by this method. Its label is refreshed here with whatever
        ' that list already holds.
        scan.TransferPiclistboxLbQty.Text = scan.TransferGroupBox.Items.Count
        ' Nothing in this method clears a list before adding to it, so these counts include
        ' earlier entries. Calling it twice with an unchanged 12-line file shows 24. The counts
        ' are taken only after every block has run, so a list whose file failed shows at least 1
        ' for its fallback entry.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' Labels follow the list letter, not the file letter. PiclistboxLbQtyA shows the count of
        ' SenderGroupBoxA, which holds the lines of CATL2bLINKS.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        ' Visual Basic names are case-insensitive, so SenderGroupBoxf here is the same control as
        ' SenderGroupBoxF filled above. The same holds for G and g, H and h, and the other
        ' mixed-case pairs.
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxf.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxh.Items.Count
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

End Class

' Downloads twenty plain-text link lists and appends their lines, one entry per line, to twenty
' list controls on PlayerControl, then refreshes the count labels beside those lists. One method
' does all the work in twenty back-to-back Try blocks, and each block reads one file into one
' list. When a block fails, it adds a single fallback entry to its own list, and the next block
' still runs. The optional flag decides whether blank lines become empty entries. Option Compare
' Text makes every = comparison of strings in this file text-based rather than binary.
Option Compare Text

Imports System.IO

Partial Public Class CreatePic5
    Inherits Form


    ''' <summary>
    ''' Runs synchronously: each GetResponse call blocks until the server answers or the request
    ''' throws, so the caller waits for all twenty downloads one after another. Lists are only
    ''' appended to, never cleared, so calling this twice leaves each file's lines in its list twice
    ''' and doubles the counts shown.
    ''' </summary>
    Sub ReturnTextFromURLCatB18(url As String, Optional skipBlankLines As Boolean = False)

        ' Each Try covers one file from request to last line, so a failure anywhere inside,
        ' including midway through reading, lands in the Catch below. Lines already added before
        ' the failure stay in the list, and the fallback entry is appended after them.
        Try

            ' WebRequest.Create picks the request type from the URI scheme; for https it yields an
            ' HTTP request, which is why the response below is held as HttpWebResponse.
            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18LINKS.txt")

            ' GetResponse throws a WebException for a failed connection or an error status such as
            ' 404, which sends control straight to the Catch before anything is added to the list.
            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    ' The three nested Using blocks dispose the reader, stream and response in
                    ' reverse order, even when an exception leaves the loop early.
                    Using reader As StreamReader = New StreamReader(stream)

                        ' EndOfStream is True at the end of the stream, which ends the loop. An empty
                        ' file adds nothing and does not trigger the fallback, so that list's
                        ' count stays at whatever it held before the call.
                        While Not reader.EndOfStream

                            ' Trim strips leading and trailing white space, so "  a.example  " is
                            ' stored as "a.example" and a line holding only spaces or tabs becomes
                            ' empty.
                            Dim linejectionlines As String = reader.ReadLine.Trim

                            ' With skipBlankLines True, lines that are empty after trimming are
                            ' dropped. With the default False they are added as empty entries, and
                            ' they raise the count shown in that list's label.
                            If skipBlankLines Then

                                ' The empty Then branch is the skip: only a non-empty line reaches
                                ' the Else and gets added.
                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderListBox.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderListBox.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            ' Any exception type is caught, without logging, and replaced by one fallback entry,
            ' so a list whose download failed from the start ends one higher than before the call,
            ' for example 0 becomes 1.
            PlayerControl.SenderListBox.Items.Add("homepage.example")

        End Try


        ' From here on, each block pairs a file with the list one letter behind it:
        ' CATB18bLINKS.txt fills SenderGroupBoxA, CATB18cLINKS.txt fills SenderGroupBoxb, and so
        ' on down to CATB18tLINKS.txt filling SenderGroupBoxs. The block above, whose file name
        ' has no letter, filled SenderListBox.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18bLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxA.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            ' Same fallback rule as the first block. Each Catch touches only its own list, so a
            ' failure here leaves the lists filled earlier untouched and the blocks below still
            ' run.
            PlayerControl.SenderGroupBoxA.Items.Add("homepage.example")

        End Try


        ' CATB18cLINKS.txt goes to SenderGroupBoxb. VB identifiers are case-insensitive, so the
        ' mixed case of the control suffixes (b, E, F, i and so on) has no effect on which member
        ' is used.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18cLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxb.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxb.Items.Add("homepage.example")

        End Try

        ' CATB18dLINKS.txt goes to SenderGroupBoxc. Blocks run strictly in this order, so a slow
        ' response here delays every list below it.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18dLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxc.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxc.Items.Add("homepage.example")

        End Try

        ' CATB18eLINKS.txt goes to SenderGroupBoxd.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18eLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxd.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxd.Items.Add("homepage.example")

        End Try

        ' CATB18fLINKS.txt goes to SenderGroupBoxE. Adding another file means copying a whole
        ' block, changing the address and the target list in all three Add calls (two in the loop,
        ' one in the Catch), and adding a matching label line at the end.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18fLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxE.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxE.Items.Add("homepage.example")

        End Try

        ' CATB18gLINKS.txt goes to SenderGroupBoxF.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18gLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxF.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxF.Items.Add("homepage.example")

        End Try

        ' CATB18hLINKS.txt goes to SenderGroupBoxG.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18hLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxG.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxG.Items.Add("homepage.example")

        End Try

        ' CATB18iLINKS.txt goes to SenderGroupBoxH.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18iLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxH.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxH.Items.Add("homepage.example")

        End Try

        ' CATB18jLINKS.txt goes to SenderGroupBoxi.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18jLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxi.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxi.Items.Add("homepage.example")

        End Try

        ' CATB18kLINKS.txt goes to SenderGroupBoxj.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18kLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxj.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxj.Items.Add("homepage.example")

        End Try

        ' CATB18lLINKS.txt goes to SenderGroupBoxk.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18lLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxk.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxk.Items.Add("homepage.example")

        End Try

        ' CATB18mLINKS.txt goes to SenderGroupBoxl.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18mLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxl.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxl.Items.Add("homepage.example")

        End Try

        ' CATB18nLINKS.txt goes to SenderGroupBoxm.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18nLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxm.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxm.Items.Add("homepage.example")

        End Try

        ' CATB18oLINKS.txt goes to SenderGroupBoxn.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18oLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxn.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxn.Items.Add("homepage.example")

        End Try

        ' CATB18pLINKS.txt goes to SenderGroupBoxo.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18pLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxo.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxo.Items.Add("homepage.example")

        End Try

        ' CATB18qLINKS.txt goes to SenderGroupBoxp.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18qLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxp.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxp.Items.Add("homepage.example")

        End Try

        ' CATB18rLINKS.txt goes to SenderGroupBoxq.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18rLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxq.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxq.Items.Add("homepage.example")

        End Try

        ' CATB18sLINKS.txt goes to SenderGroupBoxr.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18sLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxr.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxr.Items.Add("homepage.example")

        End Try

        ' This last block sends CATB18tLINKS.txt to SenderGroupBoxs. It is the final download
        ' before the labels are refreshed.
        Try

            Dim request As System.Net.WebRequest = _
    System.Net.WebRequest.Create("https://files.example/browser/CATEGORIES/CATB18/CATB18tLINKS.txt")

            Using response As System.Net.HttpWebResponse = request.GetResponse()

                Using stream As System.IO.Stream = response.GetResponseStream()

                    Using reader As StreamReader = New StreamReader(stream)

                        While Not reader.EndOfStream

                            Dim linejectionlines As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If linejectionlines = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxs.Items.Add(linejectionlines)

                                End If

                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(linejectionlines)
                            End If

                        End While

                    End Using

                End Using

            End Using

        Catch

            PlayerControl.SenderGroupBoxs.Items.Add("homepage.example")

        End Try


        ' Counts are written only after every download has finished, so the labels change once at
        ' the end rather than block by block. This first label reports TransferGroupBox on the
        ' Scan form, a list this method never fills, so it just shows whatever that list already
        ' holds.
        Scan.TransferPiclistboxLbQty.Text = CStr(Scan.TransferGroupBox.Items.Count)
        ' Shows the count for SenderListBox, filled by the first block. CStr turns the Integer
        ' count into label text, so a list of 12 items shows "12".
        PlayerControl.PiclistboxLbQty1.Text = CStr(PlayerControl.SenderListBox.Items.Count)

        ' Label letters match the list letters (PiclistboxLbQtyA shows SenderGroupBoxA), even
        ' though the list letters trail the file letters by one.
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

        ' Each count includes any fallback entry and, when skipBlankLines was False, any empty
        ' entries. A label can therefore read 1 for a list whose file never loaded.
        PlayerControl.PiclistboxLbQtyk.Text = CStr(PlayerControl.SenderGroupBoxk.Items.Count)
        PlayerControl.PiclistboxLbQtyl.Text = CStr(PlayerControl.SenderGroupBoxl.Items.Count)
        PlayerControl.PiclistboxLbQtym.Text = CStr(PlayerControl.SenderGroupBoxm.Items.Count)
        PlayerControl.PiclistboxLbQtyn.Text = CStr(PlayerControl.SenderGroupBoxn.Items.Count)
        PlayerControl.PiclistboxLbQtyo.Text = CStr(PlayerControl.SenderGroupBoxo.Items.Count)
        PlayerControl.PiclistboxLbQtyp.Text = CStr(PlayerControl.SenderGroupBoxp.Items.Count)
        PlayerControl.PiclistboxLbQtyq.Text = CStr(PlayerControl.SenderGroupBoxq.Items.Count)
        PlayerControl.PiclistboxLbQtyr.Text = CStr(PlayerControl.SenderGroupBoxr.Items.Count)
        ' Last label, for SenderGroupBoxs. A list added to the blocks above needs its own line
        ' here, or its label will not update.
        PlayerControl.PiclistboxLbQtys.Text = CStr(PlayerControl.SenderGroupBoxs.Items.Count)


    End Sub

End Class

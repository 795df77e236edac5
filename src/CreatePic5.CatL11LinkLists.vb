' Fills a set of list controls on PlayerControl with lines downloaded over HTTPS, one text file
' per control, and then shows how many entries each control holds. A single method runs twenty
' independent download blocks in a fixed order. Each block opens a request, reads the response
' line by line, trims each line and adds it to its own control, optionally dropping lines that end
' up empty. When any step of a block throws, that block adds one fixed fallback entry instead and
' the method moves on to the next block. The count labels are written only after every block has
' finished, so they show the final contents.
Option Compare Text

Imports System.Runtime.InteropServices
Imports System.IO

Imports AxWMPLib
Imports WMPLib
Imports System.Media
Imports System.Net


Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Appends downloaded entries to twenty list controls and never clears them, so a second call
    ''' adds every line again after the first call's entries. skipBlankLines decides whether lines
    ''' that are empty after trimming are kept. Each block requests its own fixed address and
    ''' GetResponse waits for the server, so the downloads run one after another and the caller is
    ''' held until all have completed or failed. Because it adds to the controls' Items, it must run
    ''' on the thread that owns PlayerControl's controls, as WinForms requires.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL11(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)




        ' Each Try covers only its own download, so a failure in one list file leaves the other
        ' nineteen blocks free to run and fill their controls normally.
        Try
            ' WebRequest.Create chooses the HTTP handler from the https scheme; no request goes
            ' out until GetResponse is called on the next line.
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATLINKS11.txt")
            ' GetResponse throws a WebException for connection failures, timeouts and non-success
            ' status codes such as 404, which sends control straight to the Catch below. The three
            ' nested Using blocks dispose reader, stream and response, also when an exception
            ' leaves them, so the connection is released before the Catch runs.
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    ' The StreamReader uses its default encoding detection, so a file without a
                    ' byte order mark is read as UTF-8.
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        ' EndOfStream is True once nothing more can be read, so this loop ends at
                        ' the end of the response.
                        While Not rdr.EndOfStream
                            ' ReadLine cannot return Nothing here because EndOfStream was checked
                            ' first, so calling Trim on its result is valid. Trim removes leading
                            ' and trailing white space, which turns a line holding only spaces or
                            ' tabs into an empty string.
                            buffer = rdr.ReadLine.Trim

                            ' Example: a response with the lines "a", "   " and " b" gives the
                            ' entries "a" and "b" when skipBlankLines is True, and "a", "" and "b"
                            ' when it is False, because the whitespace-only line trims to an empty
                            ' string.
                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(buffer)
                                End If
                            Else
                                ' With skipBlankLines False every line is kept, empty ones
                                ' included, so the number of items added equals the number of
                                ' lines in the response.
                                PlayerControl.SenderListBox.Items.Add(buffer)
                            End If

                        End While


                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception from creating, sending or reading lands here and adds one fixed
            ' fallback entry to SenderListBox. If the failure happens partway through reading, the
            ' lines already added stay in the list and the fallback follows them, so the control
            ' can hold a partial download plus the fallback entry.
            Call PlayerControl.SenderListBox.Items.Add("theknot.com")
        End Try


        ' The remaining nineteen blocks repeat the same download, trim and add steps; only the
        ' requested file and the target control change. The second file fills SenderGroupBoxA, and
        ' each later block fills the next box in the order b, c, d, E, F, G, H, i, j, k, l, m, n,
        ' o, p, q, r, s.
        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11bLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        ' An empty response body makes EndOfStream True at once, so the loop adds
                        ' nothing and no fallback is added either, leaving this control unchanged.
                        While Not rdr.EndOfStream
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    ' Items.Add does not reject repeats, so a line that appears
                                    ' twice in the file appears twice in SenderGroupBoxA, in the
                                    ' same order as in the file.
                                    PlayerControl.SenderGroupBoxA.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every group box uses this same fallback string, which differs from the one
            ' SenderListBox gets; a box whose download failed outright therefore gains exactly one
            ' entry with this value.
            Call PlayerControl.SenderGroupBoxA.Items.Add("directory.example")
        End Try


        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11cLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            buffer = rdr.ReadLine.Trim

                            ' skipBlankLines is tested on every line rather than once per block,
                            ' but it never changes during the call, so all twenty blocks apply the
                            ' same blank-line rule.
                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A failed block adds its fallback and does not retry; the next block starts its own
            ' request whether or not this one succeeded.
            Call PlayerControl.SenderGroupBoxb.Items.Add("directory.example")
        End Try


        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11dLINKS.txt")
            ' The cast to HttpWebResponse expects an HTTP response object; an InvalidCastException
            ' from it would also be caught below and lead to the fallback entry.
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    ' Option Compare Text governs the <> "" test, but comparing
                                    ' with an empty string gives the same result in either
                                    ' comparison mode, so only zero-length strings are filtered.
                                    PlayerControl.SenderGroupBoxc.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxc.Items.Add("directory.example")
        End Try

        Try
            ' HttpWebRequest waits up to 100 seconds by default before a timeout; with twenty
            ' blocks in a row an unreachable server could hold the caller for about 20 × 100 =
            ' 2000 seconds in the worst case.
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11eLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' There is no limit on how many lines are read, so the whole response
                            ' ends up in the control however long the file is.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The exception object is not inspected or recorded, so the cause of a failure shows
            ' up only as the fallback entry in SenderGroupBoxd.
            Call PlayerControl.SenderGroupBoxd.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11fLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' EndOfStream may itself wait for more data from the network, so a
                            ' slow server delays the loop here as well as in GetResponse.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback entry is appended after any existing items, including those left by an
            ' earlier call to this method.
            Call PlayerControl.SenderGroupBoxE.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11gLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' Each trimmed line is stored as a String item, so the control's Items
                            ' collection holds exactly the text that was read, with no further
                            ' parsing.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxF.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11hLINKS.txt")
            ' This block starts only after the previous block's Using chain has closed its
            ' response, so no more than one connection from this method is open at any time.
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxG.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11iLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' Lines are added one at a time, so the control's contents grow while
                            ' the loop runs rather than being replaced in a single step.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxH.Items.Add("directory.example")
        End Try

        Try
            ' The same fixed address is requested on every call, so repeated calls fetch the same
            ' file again instead of reusing entries already in SenderGroupBoxi.
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11jLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxi.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11kLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' ReadLine treats a carriage return, a line feed or both together as
                            ' the end of a line, so files with either style of line ending split
                            ' into the same entries.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxj.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11lLINKS.txt")
            ' The file requested here fills SenderGroupBoxk, one letter behind the block's file
            ' name, following the same offset as every block after the first.
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxk.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11mLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' A failure in the middle of this loop keeps the lines already added
                            ' to SenderGroupBoxl, and the Catch then appends the fallback after
                            ' them.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxl.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11nLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' The reader, stream and response declared in this block exist only
                            ' inside it; the next block creates its own, so nothing read here
                            ' carries over.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxm.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11oLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' When the server closes the connection early, ReadLine or EndOfStream
                            ' throws, and control moves to the Catch after disposing the objects
                            ' opened so far.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxn.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11pLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' With skipBlankLines True a file made only of blank lines adds
                            ' nothing to SenderGroupBoxo, and its count stays as it was.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxo.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11qLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' Each entry added to SenderGroupBoxp comes from a single line, so a
                            ' line that holds several values separated by spaces stays one entry.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxp.Items.Add("directory.example")
        End Try

        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11rLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' The file requested here fills SenderGroupBoxq; the count label set
                            ' near the end of the method reads this same box.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxq.Items.Add("directory.example")
        End Try


        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11sLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' This and the final block follow the same steps as the others; only
                            ' the requested file and SenderGroupBoxr or SenderGroupBoxs change.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(buffer)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Call PlayerControl.SenderGroupBoxr.Items.Add("directory.example")
        End Try


        Try
            Dim sReq As Net.WebRequest = Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11tLINKS.txt")
            Using sResp As Net.HttpWebResponse = CType(sReq.GetResponse, Net.HttpWebResponse)
                Using rStream As IO.Stream = sResp.GetResponseStream
                    Using rdr As New IO.StreamReader(rStream)
                        Dim buffer As String

                        While Not rdr.EndOfStream
                            ' The last download fills SenderGroupBoxs; after its Try ends, every
                            ' control has received either its lines or a fallback entry before any
                            ' label is updated.
                            buffer = rdr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If buffer <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(buffer)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(buffer)
                            End If

                        End While


                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This is the last fallback in the method, and the count labels below are set after
            ' it, so they include it.
            Call PlayerControl.SenderGroupBoxs.Items.Add("directory.example")
        End Try

        ' TransferGroupBox on Scan is not filled by this method; its label is only refreshed with
        ' whatever count that control already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Visual Basic turns the Integer count into its decimal text here, so 37 items show as
        ' "37". The count covers earlier entries too: a list that held 5 items before a download
        ' of 10 non-blank lines shows 15.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count

        ' Each label is paired with the box of the same letter, so a box whose download failed on
        ' the first request and started empty shows "1" for its single fallback entry.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count

        ' Labels g to l follow the same pairing; the letter case in the label names does not
        ' always match the case in the box names.
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count

        ' Labels m to s finish the pairing for the rest of the boxes filled above.
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' This is the last label; the method returns nothing, so a caller can only tell which
        ' downloads failed by finding fallback entries in the controls.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub


End Class

' Fills twenty list controls on PlayerControl with link lists downloaded over HTTPS, then shows
' each control's item count in a matching label. One public method runs twenty identical,
' independent download blocks in a fixed order. Each block reads one text file line by line and
' appends the trimmed lines to one control. A failed block adds a single placeholder item to its
' own control and lets the next block run, so one bad file never empties the other lists. Option
' Compare Text makes the file's string comparisons, including the blank-line test,
' case-insensitive.
Option Compare Text

Imports System.IO
Imports System.Net
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs synchronously: each GetResponse call blocks until that file has arrived or failed, so
    ''' the caller waits for all twenty requests in turn. Items are only appended and no control is
    ''' cleared first, so a second call doubles every list and every count. skipBlankLines decides
    ''' whether lines that are empty after trimming become items. With the default False, a file of
    ''' three lines with a blank one in the middle yields three items, one of them empty; with True
    ''' it yields two.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL8(url As String, Optional skipBlankLines As Boolean = False)

        ' All twenty blocks share this variable and every line read overwrites it, so no value
        ' carries usefully from one block into the next.
        Dim myText As String

        ' The first block fills SenderListBox, the only control whose failure placeholder differs
        ' from the one the group boxes get.
        Try


            ' Each block requests its own fixed file and none depends on another, so block order
            ' only sets the order in which controls fill.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATLINKS8.txt")

            ' The https address makes WebRequest.Create return an HTTP request, and its response
            ' is assigned to HttpWebResponse through an implicit narrowing conversion. A
            ' non-success status code makes GetResponse throw a WebException, which lands in this
            ' block's Catch.
            Using response As HttpWebResponse = myRequest.GetResponse()
                ' The three nested Using blocks dispose the reader, the stream and the response,
                ' in that order, whether the loop ends normally or throws, so a failed block does
                ' not keep its response open.
                Using resDataStream As Stream = response.GetResponseStream()
                    ' With no encoding argument, StreamReader decodes as UTF-8 and switches
                    ' encoding if the data starts with a byte order mark.
                    Using sr As New StreamReader(resDataStream)

                        ' EndOfStream is True once the stream is exhausted, which ends this loop.
                        ' An empty file adds nothing and raises no error, so its box gets neither
                        ' lines nor the fallback entry.
                        While (Not sr.EndOfStream)

                            ' Trim runs before the blank test, so a line holding only spaces or
                            ' tabs counts as blank. With skipBlankLines True it is dropped;
                            ' otherwise it is added as an empty item, not as the original spaces.
                            myText = sr.ReadLine.Trim

                            ' The flag is checked on every line, not once per block; both branches
                            ' add the same trimmed text and differ only in whether empty text is
                            ' kept.
                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(myText)
                                End If

                            Else
                                ' Keeps blank lines between entries as empty items, so they count
                                ' toward the label total written at the end of the method.
                                PlayerControl.SenderListBox.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            ' Reached on any exception in this block, including one raised partway through the
            ' file by ReadLine. Lines added before the failure stay, and this placeholder is
            ' appended after them, so a partly read file shows its lines plus one extra entry. The
            ' exception itself is discarded.
            PlayerControl.SenderListBox.Items.Add("art.com")
        End Try

        ' This and the remaining blocks repeat the first one exactly, each with its own file and
        ' control. The file letter runs one ahead of the control letter: CATL8bLINKS fills
        ' SenderGroupBoxA, and so on through CATL8tLINKS, which fills SenderGroupBoxs.
        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8bLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            ' All nineteen group-box blocks append this same placeholder, so a box whose request
            ' failed before any line was read shows one entry, and its label reads 1.
            PlayerControl.SenderGroupBoxA.Items.Add("catalog.example")
        End Try

        Try

            ' Control names mix cases (A, E, F beside b, c, d). Visual Basic identifiers are
            ' case-insensitive, so the casing has no effect on which control is used.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8cLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxb.Items.Add("catalog.example")
        End Try

        Try

            ' Each block creates a fresh request object. The repeated variable name does not clash
            ' because each Try body is its own scope.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8dLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            ' Catching Exception covers connection failures, HTTP error statuses and read errors
            ' alike; every one of them produces the same single placeholder.
            PlayerControl.SenderGroupBoxc.Items.Add("catalog.example")
        End Try

        Try

            ' No Timeout is set, so each request uses the HttpWebRequest default of 100 seconds.
            ' An unreachable server can therefore hold the caller that long for each of the twenty
            ' blocks.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8eLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxd.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8fLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxE.Items.Add("catalog.example")
        End Try

        Try

            ' Lines are added in file order and nothing checks for duplicates, so a link that
            ' appears twice in the file appears twice in the control.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8gLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxF.Items.Add("catalog.example")
        End Try

        Try

            ' Items.Add stores the trimmed string unchanged and nothing validates it as an
            ' address, so any line of text becomes an item.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8hLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxG.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8iLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxH.Items.Add("catalog.example")
        End Try

        Try

            ' Each block touches only its own control, so removing or reordering a block affects
            ' no other list, only the matching label line at the end.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8jLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxi.Items.Add("catalog.example")
        End Try

        Try

            ' A file that is reachable but empty leaves this control with no new items and its
            ' label at 0 on a first call, unlike a failed request, which adds 1.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8kLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxj.Items.Add("catalog.example")
        End Try

        Try

            ' Blocks run strictly one after another, so while one request is waiting, every
            ' control filled by a later block stays as it was.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8lLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxk.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8mLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxl.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8nLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxm.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8oLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxn.Items.Add("catalog.example")
        End Try

        Try

            ' The skipBlankLines choice applies to every file in the same way; there is no
            ' per-file setting.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8pLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxo.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8qLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxp.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8rLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxq.Items.Add("catalog.example")
        End Try

        Try

            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8sLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxr.Items.Add("catalog.example")
        End Try

        Try

            ' This is the last download. CATL8tLINKS feeds SenderGroupBoxs, and the count labels
            ' below are written only after this block ends.
            Dim myRequest As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CATL8/CATL8tLINKS.txt")

            Using response As HttpWebResponse = myRequest.GetResponse()
                Using resDataStream As Stream = response.GetResponseStream()
                    Using sr As New StreamReader(resDataStream)

                        While (Not sr.EndOfStream)

                            myText = sr.ReadLine.Trim

                            If skipBlankLines = True Then
                                If myText <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(myText)
                                End If

                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(myText)

                            End If

                        End While

                    End Using

                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxs.Items.Add("catalog.example")
        End Try

        ' Runs only after all twenty blocks, so each label shows its control's final count. This
        ' first label reports TransferGroupBox on Scan, which nothing in this method fills, so it
        ' shows whatever that box already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' The Integer counts become label text by implicit conversion. A file of 12 kept lines
        ' shows "12"; a failed download with nothing read shows "1". A repeat call with the same
        ' 12 lines shows "24".
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here on, label letters match control letters directly (LbQtyA with
        ' SenderGroupBoxA), unlike the file names, which run one letter ahead.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Label and control differ in case here (LbQtye beside SenderGroupBoxE), which Visual
        ' Basic ignores, so the pairing follows the same letter rule as the lines around it.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        ' Each label line depends only on its own control, so the order of these assignments has
        ' no effect on the values shown.
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' This is the last pair. Adding a list needs a new download block above and a new label
        ' line here, following the same letter pairing.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub


End Class

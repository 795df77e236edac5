Option Compare Text

Imports System.IO
Imports System.Data.SqlClient
Imports System.Net.WebRequest
Imports System.Net



Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills twenty lists on PlayerControl, one per fixed text file, then writes each list's item
    ''' count to its label. Each file has its own Try block, so a failed fetch affects only its own
    ''' list and the remaining files are still read. Items are added to whatever a list already
    ''' holds. Nothing here clears a list, so calling this twice lists every line twice. The fetches
    ''' run one after another and synchronously, so the caller waits for all twenty responses or
    ''' timeouts.
    ''' </summary>
    Sub ReturnTextFromURLCat2(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)


        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            ' Each file letter is one step ahead of its list letter. CAT2LINKS fills
            ' SenderListBox, CAT2bLINKS fills SenderGroupBoxA, CAT2cLINKS fills SenderGroupBoxb,
            ' and so on down to CAT2tLINKS filling SenderGroupBoxs. Keep that pairing when adding
            ' or renaming a category, because the count labels at the end follow the list letters.
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2LINKS.txt")
            ' GetResponse throws on connection failures and on HTTP error statuses such as 404,
            ' which sends control to the Catch below. The https address makes the request an
            ' HttpWebRequest, so the cast to HttpWebResponse holds.
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    ' A StreamReader with no encoding given reads UTF-8, and switches encoding if
                    ' the file starts with a byte order mark. The Using blocks dispose the reader,
                    ' stream and response even when an exception is thrown, so the connection is
                    ' released before the next file is requested.
                    Using reader As New IO.StreamReader(stream)
                        ' The loop runs while EndOfStream is False. With a character buffered,
                        ' ReadLine returns a string, so Trim is never called on Nothing.
                        While Not reader.EndOfStream  ' read each line in the
                            ' Trim also turns a line of only spaces or tabs into "", so such a
                            ' line counts as blank. For example, a file with five lines, two of
                            ' them whitespace only, adds three items when skipBlankLines is True.
                            ' It adds five when skipBlankLines is False, two of them empty
                            ' strings.
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                ' Only lines that are empty after Trim are dropped. Duplicate
                                ' lines are added every time they appear.
                                If line <> "" Then PlayerControl.SenderListBox.Items.Add(line)
                            Else
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception lands here, not only a missing file. If reading fails partway through,
            ' the lines already added stay and this entry is added after them, so the list can
            ' hold both. The entry is added whether or not blank lines are being skipped.
            PlayerControl.SenderListBox.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            ' Same steps as the block above, filling SenderGroupBoxA. Only the file and the target
            ' list change between the twenty blocks, so a change to one block's reading or
            ' fallback logic has to be repeated in all of them.
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2bLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxA.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxA.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2cLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxb.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2dLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxc.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2eLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxd.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2fLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxE.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2gLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxF.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2hLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxG.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2iLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxH.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2jLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxi.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2kLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxj.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2lLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxk.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2mLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxl.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2nLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxm.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2oLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxn.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2pLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxo.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2qLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxp.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2rLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxq.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2sLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxr.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try

        'read from site
        Try
            Dim myreq As System.Net.WebRequest
            myreq = System.Net.WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2tLINKS.txt")
            Using response As Net.HttpWebResponse = myreq.GetResponse
                Using stream As IO.Stream = response.GetResponseStream
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream  ' read each line in the
                            Dim line As String = reader.ReadLine.Trim  ' file and Trim to remove excess spaces
                            If skipBlankLines Then
                                If line <> "" Then PlayerControl.SenderGroupBoxs.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("homepage.example") 'create an entry if there is no link for the cat
        End Try


        ' TransferGroupBox on Scan is not filled by this method. Its label shows whatever count
        ' that list already holds when this runs.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' Counts include the fallback entry and, when blank lines are kept, the empty entries.
        ' After one call, a list whose file could not be fetched shows 1, not 0. The Integer count
        ' is converted to the label's text implicitly.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Labels follow the list letters, not the file letters. PiclistboxLbQtyA shows
        ' SenderGroupBoxA, which is filled from CAT2bLINKS.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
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
        ' This is the last of the twenty labels, for the list filled from CAT2tLINKS.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


    End Sub


End Class

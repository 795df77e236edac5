' Downloads twenty plain-text link lists in a fixed order, one per Try block, and loads each line
' into a list control on PlayerControl. It then writes every list's item count into its paired
' label. Each block opens an HTTP request, reads the response line by line through a StreamReader,
' trims each line and adds it, optionally dropping lines that are blank after trimming. A block
' that throws for any reason adds one fallback entry to its list instead, and the next block still
' runs, so one failed download does not stop the rest. The lists are appended to and never
' replaced, so calling the method again adds a second copy of every entry. Option Compare Text
' makes the string equality tests in this file case-insensitive.
Option Compare Text

Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the twenty PlayerControl lists from the CATB22 link files and then refreshes the count
    ''' labels. The downloads run one after another on the calling thread, and each finishes or
    ''' fails before the next request is sent. skipBlankLines decides whether lines that are empty
    ''' after trimming become list entries. With the default False, a three-line file whose middle
    ''' line is blank yields three entries, one of them empty; with True it yields two.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB22(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' The first block reads the base CATB22 file into SenderListBox. Every later block repeats
        ' this shape with the next lettered file, and the target list's letter runs one step
        ' behind the file's letter: file b goes to SenderGroupBoxA, file c to SenderGroupBoxb, and
        ' so on through file t to SenderGroupBoxs.
        Try
            ' WebRequest.Create chooses the request type from the https scheme. Creating the
            ' request sends nothing; it goes out when GetResponse is called.
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22LINKS.txt")
            ' GetResponse blocks until the server answers. It raises a WebException on a failed
            ' connection or an error status such as 404, which jumps to the Catch below. The
            ' result is stored in an HttpWebResponse through an implicit narrowing conversion,
            ' which compiles only while Option Strict is off. Using disposes the response and
            ' releases its connection even when reading throws.
            Using Response As Net.HttpWebResponse = Request.GetResponse
                ' The response stream is disposed when this Using ends, after the reader that
                ' wraps it.
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    ' StreamReader takes the encoding from a byte order mark when one is present
                    ' and reads UTF-8 otherwise.
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        ' EndOfStream is True once the reader has nothing more to hand out, which
                        ' ends the loop.
                        Do While Not Reader.EndOfStream
                            ' Trim strips leading and trailing white space, so a line padded with
                            ' spaces is stored without them and a line of only spaces or tabs
                            ' becomes empty.
                            Dim Line As String = Reader.ReadLine.Trim
                            ' With skipBlankLines set, only lines that still hold text after
                            ' trimming are added. Otherwise every line, empty ones included,
                            ' becomes an entry, so the list grows by exactly the file's line
                            ' count.
                            If skipBlankLines = True Then
                                ' A line made only of white space was emptied by Trim and is
                                ' dropped here along with truly empty lines.
                                If Not Line = "" Then
                                    ' Entries are appended to whatever the list already holds;
                                    ' nothing in this method clears it first.
                                    PlayerControl.SenderListBox.Items.Add(Line)
                                End If
                            Else
                                ' Blank lines land here as empty entries and still count toward
                                ' the number shown in PiclistboxLbQty1.
                                PlayerControl.SenderListBox.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception ends up here, whether it comes from creating the request, from the
            ' response or from a read partway through, and one fallback entry is appended. Lines
            ' added before a mid-read failure stay in the list, so it can hold partial content
            ' followed by the fallback. The exception is discarded and nothing else reports the
            ' failure.
            PlayerControl.SenderListBox.Items.Add("sitedirectory.example")
        End Try

        ' File b fills SenderGroupBoxA. This block is independent of the first one, so it runs
        ' even when that download failed.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22bLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        ' This read loop is identical to the first block's. Any change to trimming
                        ' or filtering has to be repeated in all twenty loops, or the lists will
                        ' be built by different rules.
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            ' The same skipBlankLines argument governs every block, so one call
                            ' either keeps blank lines in all twenty lists or drops them from all
                            ' of them.
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback rule is the same here. A failed b download leaves SenderGroupBoxA with
            ' one entry, or with its partially read lines plus that entry.
            PlayerControl.SenderGroupBoxA.Items.Add("sitedirectory.example")
        End Try

        ' File c goes to SenderGroupBoxb.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22cLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("sitedirectory.example")
        End Try

        ' File d goes to SenderGroupBoxc.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22dLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("sitedirectory.example")
        End Try

        ' File e goes to SenderGroupBoxd.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22eLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("sitedirectory.example")
        End Try

        ' File f goes to SenderGroupBoxE.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22fLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("sitedirectory.example")
        End Try

        ' File g goes to SenderGroupBoxF.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22gLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("sitedirectory.example")
        End Try

        ' File h goes to SenderGroupBoxG.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22hLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("sitedirectory.example")
        End Try

        ' File i goes to SenderGroupBoxH.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22iLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("sitedirectory.example")
        End Try

        ' File j goes to SenderGroupBoxi.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22jLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("sitedirectory.example")
        End Try

        ' File k goes to SenderGroupBoxj.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22kLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("sitedirectory.example")
        End Try

        ' File l goes to SenderGroupBoxk.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22lLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("sitedirectory.example")
        End Try

        ' File m goes to SenderGroupBoxl.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22mLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("sitedirectory.example")
        End Try

        ' File n goes to SenderGroupBoxm.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22nLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("sitedirectory.example")
        End Try

        ' File o goes to SenderGroupBoxn.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22oLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("sitedirectory.example")
        End Try

        ' File p goes to SenderGroupBoxo.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22pLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("sitedirectory.example")
        End Try

        ' File q goes to SenderGroupBoxp.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22qLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("sitedirectory.example")
        End Try

        ' File r goes to SenderGroupBoxq.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22rLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("sitedirectory.example")
        End Try

        ' File s goes to SenderGroupBoxr.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22sLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("sitedirectory.example")
        End Try

        ' The last file, t, fills SenderGroupBoxs. Once this block ends, all twenty downloads have
        ' either completed or fallen back.
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create("https://files.example/linklists/CATEGORIES/CATB22/CATB22tLINKS.txt")
            Using Response As Net.HttpWebResponse = Request.GetResponse
                Using Stream As System.IO.Stream = Response.GetResponseStream
                    Using Reader As System.IO.StreamReader = New System.IO.StreamReader(Stream)
                        Do While Not Reader.EndOfStream
                            Dim Line As String = Reader.ReadLine.Trim
                            If skipBlankLines = True Then
                                If Not Line = "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(Line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' As in every block, one fallback entry is appended per failure. After a failed
            ' download this list's count is one plus any lines read before the error.
            PlayerControl.SenderGroupBoxs.Items.Add("sitedirectory.example")
        End Try
        ' The count labels are written only after every download block has finished, so they show
        ' the final list sizes. Scan's TransferGroupBox is not filled by this method, so its label
        ' reflects whatever that list already holds. Assigning the Integer Count to Text relies on
        ' an implicit conversion to its decimal string.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Counts include the blank entries kept when skipBlankLines is False and any fallback
        ' entry. A successful three-line file with one blank line shows 3 with the default and 2
        ' with skipBlankLines True, while a download that fails before any line is read shows 1.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' From here each label pairs with the list of the same letter, not with the file of that
        ' letter. PiclistboxLbQtyA shows SenderGroupBoxA, which was filled from file b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The mix of upper- and lower-case letters in these names does not matter to VB, which
        ' matches identifiers without regard to case.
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
        ' This is the last pair, for the list filled from file t. Because the lists are never
        ' cleared, each later call adds its newly read entries on top, and every count here grows
        ' with each call.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

End Class

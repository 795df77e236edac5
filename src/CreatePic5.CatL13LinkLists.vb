' Downloads twenty remote text files, one after another, and appends the lines of each file to one
' of twenty list boxes on PlayerControl. When all downloads are done, it writes each list's item
' count into its matching label. Each download has its own Try block, so a failed file adds one
' fallback entry to its list and the method goes on to the next file instead of stopping. The
' count labels are set only after the last block, so their totals include any fallback entries.
' Option Compare Text makes string comparisons in this file ignore case, which does not change the
' tests against "" used to spot blank lines.
Option Compare Text

Imports System
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Environment
Imports PELNELIA.Scan
Imports PELNELIA.Main
Imports PELNELIA.TransferPicForm
Imports PELNELIA.PlayerControl

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is cleared first, so items are added after whatever each list already holds, and
    ''' calling the method twice doubles the entries. skipBlankLines decides only whether empty
    ''' lines are added. For a file with the lines "abc", "   " and "def", False adds three items
    ''' ("abc", "", "def") and True adds two. Lines are added in file order, and duplicate lines are
    ''' kept.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL13(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' The first block fills SenderListBox, the only list whose fallback entry differs from the
        ' one shared by the other nineteen lists.
        Try

            ' Create a request for the specified remote file name.
            Dim request1 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATLINKS13.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request1.GetResponse()
                ' The previous line assigns GetResponse's result to an HttpWebResponse, which
                ' works only when the response is an HTTP response. A failed cast, an HTTP error
                ' status or a timeout throws an exception, and control jumps to the Catch. The
                ' nested Using blocks dispose the response, stream and reader on both the normal
                ' path and the exception path.
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            ' Trim runs before the blank test, so a line of only spaces or tabs
                            ' counts as blank. For example, "  abc  " becomes "abc" and "   "
                            ' becomes "". EndOfStream is checked before each read, so ReadLine
                            ' never returns Nothing here.
                            Dim line As String = reader.ReadLine().Trim()
                            ' With skipping off, blank lines are still added as empty items, and
                            ' they count toward the label total set at the end of the method.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderListBox.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This runs for any exception, including one thrown partway through reading. Lines
            ' already added stay in the list and the fallback is added after them, so a partial
            ' read shows real lines followed by the fallback.
            PELNELIA.PlayerControl.SenderListBox.Items.Add("pandora.com")

        End Try


        ' From here on, each block fills one of the lettered SenderGroupBox lists. The file's
        ' letter is one ahead of the list's letter: file b fills list A, file c fills list b, and
        ' so on up to file t, which fills list s.
        Try

            ' Each block creates a new request for its own fixed address. No timeout is set, so
            ' the default WebRequest timeout applies, and a stalled server holds up every block
            ' after it.
            Dim request2 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13bLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request2.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            ' A file that downloads fine but has no lines adds nothing and throws
                            ' nothing, so its list gets no fallback entry and, if it started
                            ' empty, its label later shows "0".
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxA.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every lettered list uses this same fallback text. After a total network failure,
            ' lists A through s each end up holding one identical entry.
            PELNELIA.PlayerControl.SenderGroupBoxA.Items.Add("linkdirectory.example")

        End Try


        Try

            ' File c fills SenderGroupBoxb, which keeps the one-letter offset between file and
            ' list.
            Dim request3 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13cLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request3.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    ' Visual Basic identifiers ignore case, so SenderGroupBoxb
                                    ' here and SenderGroupBoxA above are matched by name alone,
                                    ' whatever their letter case.
                                    PELNELIA.PlayerControl.SenderGroupBoxb.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback is added only when an exception is thrown, never for an empty file.
            PELNELIA.PlayerControl.SenderGroupBoxb.Items.Add("linkdirectory.example")

        End Try

        Try

            ' File d fills SenderGroupBoxc.
            Dim request4 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13dLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request4.GetResponse()
                ' The StreamReader is created without an encoding, so it reads the response as
                ' UTF-8 unless the stream starts with a byte order mark that names another
                ' encoding.
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxc.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxc.Items.Add("linkdirectory.example")

        End Try

        Try


            ' File e fills SenderGroupBoxd.
            Dim request5 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13eLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request5.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            ' The blank-line test compares against "" after Trim, so Option
                            ' Compare Text has no effect on the result here.
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxd.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' If an earlier block failed, that failure does not affect this one. Each Try stands
            ' alone, and no state is carried from one block to the next.
            PELNELIA.PlayerControl.SenderGroupBoxd.Items.Add("linkdirectory.example")

        End Try

        Try


            ' File f fills SenderGroupBoxE, which the label code at the end refers to in lowercase
            ' as SenderGroupBoxE.
            Dim request6 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13fLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request6.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxE.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxE.Items.Add("linkdirectory.example")

        End Try

        Try

            ' File g fills SenderGroupBoxF.
            Dim request7 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13gLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request7.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxF.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxF.Items.Add("linkdirectory.example")

        End Try

        Try

            ' File h fills SenderGroupBoxG.
            Dim request8 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13hLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request8.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxG.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxG.Items.Add("linkdirectory.example")

        End Try

        Try


            ' File i fills SenderGroupBoxH.
            Dim request9 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13iLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request9.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxH.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxH.Items.Add("linkdirectory.example")

        End Try

        Try


            ' File j fills SenderGroupBoxi.
            Dim request10 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13jLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request10.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxi.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxi.Items.Add("linkdirectory.example")

        End Try

        Try


            ' File k fills SenderGroupBoxj.
            Dim request11 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13kLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request11.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxj.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxj.Items.Add("linkdirectory.example")

        End Try

        Try


            ' File l fills SenderGroupBoxk.
            Dim request12 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13lLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request12.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxk.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxk.Items.Add("linkdirectory.example")

        End Try

        Try


            ' File m fills SenderGroupBoxl.
            Dim request13 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13mLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request13.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxl.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxl.Items.Add("linkdirectory.example")

        End Try


        Try


            ' File n fills SenderGroupBoxm.
            Dim request14 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13nLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request14.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxm.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxm.Items.Add("linkdirectory.example")

        End Try
        Try


            ' File o fills SenderGroupBoxn.
            Dim request15 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13oLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request15.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxn.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxn.Items.Add("linkdirectory.example")

        End Try
        Try


            ' File p fills SenderGroupBoxo.
            Dim request16 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13pLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request16.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxo.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxo.Items.Add("linkdirectory.example")

        End Try
        Try

            ' File q fills SenderGroupBoxp.
            Dim request17 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13qLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request17.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxp.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxp.Items.Add("linkdirectory.example")

        End Try

        Try

            ' File r fills SenderGroupBoxq.
            Dim request18 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13rLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request18.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxq.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxq.Items.Add("linkdirectory.example")

        End Try

        Try

            ' File s fills SenderGroupBoxr.
            Dim request19 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13sLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request19.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxr.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PELNELIA.PlayerControl.SenderGroupBoxr.Items.Add("linkdirectory.example")

        End Try
        Try

            ' The last download: file t fills SenderGroupBoxs. Control reaches the label updates
            ' below only after this block finishes or its Catch runs.
            Dim request20 As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13tLINKS.txt")

            ' Get the response stream.
            Using response As Net.HttpWebResponse = request20.GetResponse()
                Using responseStream As IO.Stream = response.GetResponseStream()
                    ' Load the response stream into a reader.
                    Using reader As New StreamReader(responseStream)
                        ' Read each line from the file.
                        While Not reader.EndOfStream
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines Then
                                If line <> "" Then
                                    PELNELIA.PlayerControl.SenderGroupBoxs.Items.Add(line)
                                End If
                            Else
                                PELNELIA.PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Whether this block succeeded or failed, the method always goes on to the count
            ' labels, because no exception leaves any of the twenty Try blocks.
            PELNELIA.PlayerControl.SenderGroupBoxs.Items.Add("linkdirectory.example")

        End Try
        ' This method adds nothing to TransferGroupBox, so this label shows whatever the Scan
        ' form's list already holds when this line runs.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count()


        ' Items.Count returns an Integer, which is turned into text for the label, so 12 becomes
        ' "12". Because this runs after every block, a list that started empty and whose download
        ' failed shows "1" for its fallback entry.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count()

        ' The label letters match the list letters, not the file letters. For example, label A
        ' counts the list filled from file b.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count()
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count()
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count()
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count()
        ' Visual Basic identifiers ignore case, so the lowercase label suffix e here still pairs
        ' with SenderGroupBoxE, and f, g and h below pair the same way.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count()
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count()
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count()
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count()
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count()
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count()
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count()
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count()
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count()
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count()
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count()
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count()
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count()
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count()
        ' This is the last of the twenty list labels; TransferGroupBox's label above makes
        ' twenty-one labels updated in total.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count()

    End Sub

End Class

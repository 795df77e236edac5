' Fills twenty list controls on PlayerControl with the lines of twenty fixed remote text files,
' one file per list, then writes each list's item count into a matching label. The single method
' runs twenty Try blocks of the same shape, one after another. Each block opens a web request,
' reads the response line by line, trims each line and appends it to its list, dropping lines that
' are empty after trimming only when asked to. A failure is caught inside its own block, adds one
' fallback entry to that block's list, and lets the next block run. The count labels are written
' only after all twenty blocks finish.
Option Compare Text
Imports System
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.IO
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Drawing.Text
Imports System.Security.AccessControl
Partial Public Class CreatePic5

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blocks the calling thread for the whole run, because each GetResponse call and every read
    ''' waits on the network and the twenty downloads run one after another. Nothing here clears the
    ''' lists, so a second call without clearing them elsewhere appends a second copy of every line.
    ''' skipBlankLines defaults to False, and then empty and whitespace-only lines are still added
    ''' as empty-string items.
    ''' </summary>
    Public Sub ReturnTextFromURLCatB17(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

          ' The first block fills SenderListBox from the file with no letter suffix. Each lettered
          ' file after it feeds a list whose suffix is one letter earlier: file b feeds
          ' SenderGroupBoxA, and file t feeds SenderGroupBoxs.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17LINKS.txt")
               ' GetResponse throws for a connection failure or an HTTP error status, which jumps
               ' straight to the Catch. The nested Using blocks close the reader, then the stream,
               ' then the response, both on normal exit and when an exception passes through.
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         ' With no encoding given, StreamReader uses a byte-order mark if one is
                         ' present and otherwise reads the text as UTF-8.
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                ' Trim removes leading and trailing whitespace. A line holding
                                ' only spaces or tabs becomes zero-length here, so it counts as
                                ' blank in the test below.
                                Dim line As String = sr.ReadLine.Trim
                                ' Example: a line of three spaces trims to an empty string. It is
                                ' skipped when skipBlankLines is True and added as an empty item
                                ' when it is False. Option Compare Text makes this a textual
                                ' comparison, but against an empty comparand it only matches
                                ' zero-length lines.
                                If skipBlankLines = True AndAlso line = "" Then
                                    Continue Do
                                End If

                                ' Items.Add appends at the end, so the list keeps the file's line
                                ' order and keeps duplicate lines.
                                PlayerControl.SenderListBox.Items.Add(line)

                            Loop
                         End Using
                    End Using
               End Using

          Catch ex As Exception
               ' This Catch covers both a failed connection and a failure part-way through
               ' reading. In the second case the lines already added stay and the fallback entry
               ' comes after them: five lines read and then a dropped connection leave six items.
               ' If the request fails outright, this entry is the only item the call adds.
               PlayerControl.SenderListBox.Items.Add("homepage.example")
          End Try

          ' Same steps as the first block, but fed from file b into SenderGroupBoxA. A failure in
          ' the block above has already been handled, so this block always runs.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17bLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 ' Each block trims and tests its lines the same way, so a change
                                 ' to the blank-line rule has to be made in all twenty loops.
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 ' Appends into SenderGroupBoxA, which PiclistboxLbQtyA counts at
                                 ' the end.
                                 PlayerControl.SenderGroupBoxA.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxA.Items.Add("homepage.example")
          End Try

          ' File c feeds SenderGroupBoxb, following the one-letter offset between file suffix and
          ' list suffix.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17cLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 ' Lines from file c land in SenderGroupBoxb in file order.
                                 PlayerControl.SenderGroupBoxb.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxb.Items.Add("homepage.example")
          End Try

          ' File d feeds SenderGroupBoxc. Each block writes only to its own list, so the blocks'
          ' data does not depend on each other, only their timing does.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17dLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxc.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxc.Items.Add("homepage.example")
          End Try

          ' File e feeds SenderGroupBoxd. An HTTP error status here adds the fallback entry to
          ' SenderGroupBoxd and nowhere else.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17eLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxd.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxd.Items.Add("homepage.example")
          End Try

          ' File f feeds SenderGroupBoxE. The list names mix upper and lower case, and VB matches
          ' identifiers regardless of case.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17fLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 ' Appends into SenderGroupBoxE, whose count goes to
                                 ' PiclistboxLbQtye.
                                 PlayerControl.SenderGroupBoxE.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               PlayerControl.SenderGroupBoxE.Items.Add("homepage.example")
          End Try

          ' File g feeds SenderGroupBoxF.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17gLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxF.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               PlayerControl.SenderGroupBoxF.Items.Add("homepage.example")
          End Try

          ' File h feeds SenderGroupBoxG. By this point seven downloads have run in sequence, and
          ' each slow server adds its full wait to the call.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17hLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxG.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               PlayerControl.SenderGroupBoxG.Items.Add("homepage.example")
          End Try

          ' File i feeds SenderGroupBoxH.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17iLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxH.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxH.Items.Add("homepage.example")
          End Try

          ' File j feeds SenderGroupBoxi, again one letter behind the file suffix.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17jLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxi.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxi.Items.Add("homepage.example")
          End Try

          ' File k feeds SenderGroupBoxj.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17kLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxj.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxj.Items.Add("homepage.example")
          End Try

          ' File l feeds SenderGroupBoxk.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17lLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxk.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               PlayerControl.SenderGroupBoxk.Items.Add("homepage.example")
          End Try

          ' File m feeds SenderGroupBoxl.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17mLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxl.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxl.Items.Add("homepage.example")
          End Try

          ' File n feeds SenderGroupBoxm.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17nLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxm.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxm.Items.Add("homepage.example")
          End Try

          ' File o feeds SenderGroupBoxn.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17oLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxn.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxn.Items.Add("homepage.example")
          End Try

          ' File p feeds SenderGroupBoxo.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17pLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxo.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using
          Catch ex As Exception
               PlayerControl.SenderGroupBoxo.Items.Add("homepage.example")
          End Try

          ' File q feeds SenderGroupBoxp.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17qLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxp.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               PlayerControl.SenderGroupBoxp.Items.Add("homepage.example")
          End Try

          ' File r feeds SenderGroupBoxq.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17rLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxq.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               PlayerControl.SenderGroupBoxq.Items.Add("homepage.example")
          End Try

          ' File s feeds SenderGroupBoxr.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17sLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxr.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               PlayerControl.SenderGroupBoxr.Items.Add("homepage.example")
          End Try

          ' The last block: file t feeds SenderGroupBoxs, and the label updates below run only
          ' after it completes or falls back.
          Try
               Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17tLINKS.txt")
               Using response As System.Net.HttpWebResponse = request.GetResponse()
                    Using stream As System.IO.Stream = response.GetResponseStream()
                         Using sr As New System.IO.StreamReader(stream)
                              '' Loop through the lines of the document until we get to the end.
                              Do While Not sr.EndOfStream
                                 Dim line As String = sr.ReadLine.Trim
                                 If skipBlankLines = True AndAlso line = "" Then
                                     Continue Do
                                 End If

                                 PlayerControl.SenderGroupBoxs.Items.Add(line)
                             Loop

                         End Using
                    End Using
               End Using

          Catch ex As Exception
               ' After this fallback every one of the twenty lists holds at least one item added
               ' by this call, so no label below reads 0 unless the list is cleared elsewhere
               ' first.
               PlayerControl.SenderGroupBoxs.Items.Add("homepage.example")
          End Try

          ' This label shows the count of Scan.TransferGroupBox, which this method never adds to,
          ' so it reflects whatever that list already holds.
          Scan.TransferPiclistboxLbQty.Text = CStr(Scan.TransferGroupBox.Items.Count)
          ' Each count is converted to text with CStr. The counts include fallback entries and,
          ' when skipBlankLines is False, empty items. A label reading 1 can therefore mean a
          ' one-line file or a failed download.
          PlayerControl.PiclistboxLbQty1.Text = CStr(PlayerControl.SenderListBox.Items.Count)
          ' Labels are written only here, once per call, so they do not change while the downloads
          ' are still running.
          PlayerControl.PiclistboxLbQtyA.Text = CStr(PlayerControl.SenderGroupBoxA.Items.Count)
          PlayerControl.PiclistboxLbQtyb.Text = CStr(PlayerControl.SenderGroupBoxb.Items.Count)
          PlayerControl.PiclistboxLbQtyc.Text = CStr(PlayerControl.SenderGroupBoxc.Items.Count)
          PlayerControl.PiclistboxLbQtyd.Text = CStr(PlayerControl.SenderGroupBoxd.Items.Count)
          ' The label is PiclistboxLbQtye and the list is SenderGroupBoxE; this pairing fed by
          ' file f follows the same offset as the other blocks.
          PlayerControl.PiclistboxLbQtye.Text = CStr(PlayerControl.SenderGroupBoxE.Items.Count)
          PlayerControl.PiclistboxLbQtyf.Text = CStr(PlayerControl.SenderGroupBoxF.Items.Count)
          PlayerControl.PiclistboxLbQtyg.Text = CStr(PlayerControl.SenderGroupBoxG.Items.Count)
          PlayerControl.PiclistboxLbQtyh.Text = CStr(PlayerControl.SenderGroupBoxH.Items.Count)
          PlayerControl.PiclistboxLbQtyi.Text = CStr(PlayerControl.SenderGroupBoxi.Items.Count)
          PlayerControl.PiclistboxLbQtyj.Text = CStr(PlayerControl.SenderGroupBoxj.Items.Count)
          PlayerControl.PiclistboxLbQtyk.Text = CStr(PlayerControl.SenderGroupBoxk.Items.Count)
          ' Counts include items that were already in the list before this call, so after two
          ' calls a file of 10 lines shows 20.
          PlayerControl.PiclistboxLbQtyl.Text = CStr(PlayerControl.SenderGroupBoxl.Items.Count)
          PlayerControl.PiclistboxLbQtym.Text = CStr(PlayerControl.SenderGroupBoxm.Items.Count)
          PlayerControl.PiclistboxLbQtyn.Text = CStr(PlayerControl.SenderGroupBoxn.Items.Count)
          PlayerControl.PiclistboxLbQtyo.Text = CStr(PlayerControl.SenderGroupBoxo.Items.Count)
          PlayerControl.PiclistboxLbQtyp.Text = CStr(PlayerControl.SenderGroupBoxp.Items.Count)
          PlayerControl.PiclistboxLbQtyq.Text = CStr(PlayerControl.SenderGroupBoxq.Items.Count)
          PlayerControl.PiclistboxLbQtyr.Text = CStr(PlayerControl.SenderGroupBoxr.Items.Count)
          ' The last label, for SenderGroupBoxs, which is filled from file t.
          PlayerControl.PiclistboxLbQtys.Text = CStr(PlayerControl.SenderGroupBoxs.Items.Count)

          End Sub

End Class

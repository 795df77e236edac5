' Downloads twenty plain-text lists one after another and loads each one, line by line, into its
' own list control on the PlayerControl form. It then writes every list's item count into a
' matching label. Each download sits in its own Try block, so a failed request or read affects
' only the list that download feeds: that list gets one fixed fallback string, and the method
' moves on to the next download. Items are appended without clearing, so calling the method again
' adds the same lines a second time. Option Compare Text makes the = string tests below ignore
' case, which has no effect on the tests against an empty string.
Option Compare Text

Imports System
Imports System.IO
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Environment
Imports System.Security.Permissions
Imports ShockwaveFlashObjects
Imports AxShockwaveFlashObjects

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region " ReturnTextFromURL "

    ''' <summary>
    ''' Blocks until all twenty requests have finished or failed, because each GetResponse call
    ''' waits for its server before the next block starts. The total time is therefore the sum of
    ''' the twenty requests. The skipBlankLines flag is applied the same way in every block, so one
    ''' call either keeps or drops blank lines in all lists at once.
    ''' </summary>
    Public Sub ReturnTextFromURLCATL17(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        ' The first download fills SenderListBox. A non-success HTTP status, a name or connection
        ' failure, or a read error raises an exception inside this Try, and that ends only this
        ' block.
        Try
            'URL List
            Dim webClientMain As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATLINKS17.txt")
            ' GetResponse returns a WebResponse, which is converted to HttpWebResponse here. The
            ' nested Using blocks dispose the reader, then the stream, then the response, even
            ' when an exception leaves the loop early. The same nesting repeats in every block
            ' below.
            Using myResponse As System.Net.HttpWebResponse = webClientMain.GetResponse
                Using myStreamMain As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderMain As New IO.StreamReader(myStreamMain)
                        ' EndOfStream is True once the reader reaches the end, so inside the loop
                        ' ReadLine does not return Nothing and Trim has a string to work on.
                        While Not myStreamReaderMain.EndOfStream
                            ' Trim strips white space from both ends, so a line of only spaces or
                            ' tabs becomes empty and is treated like a blank line below. For
                            ' example, "  abc " is stored as "abc".
                            Dim lineraw1 As String = myStreamReaderMain.ReadLine.Trim
                            ' With skipBlankLines set, empty lines are dropped; without it they
                            ' are added as empty items and raise the count shown later. For
                            ' example, a file of 5 lines with 2 blank ones gives 3 items when
                            ' skipping and 5 otherwise.
                            If skipBlankLines = True Then
                                ' The empty Then branch is how a blank line is skipped; only the
                                ' Else branch adds it. The same pattern repeats in every block.
                                If lineraw1 = "" Then
                                Else
                                    PlayerControl.SenderListBox.Items.Add(lineraw1)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(lineraw1)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Lines added before a failure partway through the download stay in the list. After an
            ' error the list can therefore hold some real lines followed by this fallback entry.
            ' If nothing was read, the list gains exactly one item.
            PlayerControl.SenderListBox.Items.Add("links.example")
        End Try


        ' The second download fills SenderGroupBoxA. From here on, each list file is named by a
        ' letter one step ahead of the control it fills: the b file goes to box A, the c file to
        ' box b, and so on to the t file.
        Try
            'URL List
            Dim webClientA As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17bLINKS.txt")
            ' As in the first block, a failed status or connection throws from GetResponse, so
            ' control jumps straight to the Catch below without adding any real lines.
            Using myResponse As System.Net.HttpWebResponse = webClientA.GetResponse
                Using myStreamA As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderA As New IO.StreamReader(myStreamA)
                        ' EndOfStream is checked before every ReadLine, so an empty response body
                        ' adds nothing. When nothing is read and there is no error, the list keeps
                        ' only what it held before the call.
                        While Not myStreamReaderA.EndOfStream
                            Dim linerawA As String = myStreamReaderA.ReadLine.Trim
                            If skipBlankLines = True Then
                                If linerawA = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxA.Items.Add(linerawA)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(linerawA)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' This fallback goes only to SenderGroupBoxA. The other lists are unaffected and their
            ' downloads still run.
            PlayerControl.SenderGroupBoxA.Items.Add("links.example")
        End Try

        ' The file with suffix c fills SenderGroupBoxb, keeping the one-letter offset between file
        ' and control.
        Try
            'URL List
            Dim webClientb As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17cLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientb.GetResponse
                Using myStreamb As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderb As New IO.StreamReader(myStreamb)
                        While Not myStreamReaderb.EndOfStream
                            Dim lineRawb As String = myStreamReaderb.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawb = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxb.Items.Add(lineRawb)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(lineRawb)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' A failure here adds the fallback to SenderGroupBoxb alone. An error in the previous
            ' block never reaches this one, because each Try catches its own exceptions.
            PlayerControl.SenderGroupBoxb.Items.Add("links.example")
        End Try

        ' The file with suffix d fills SenderGroupBoxc.
        Try
            'URL List
            Dim webClientc As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17dLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientc.GetResponse
                Using myStreamc As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderc As New IO.StreamReader(myStreamc)
                        While Not myStreamReaderc.EndOfStream
                            Dim lineRawc As String = myStreamReaderc.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawc = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxc.Items.Add(lineRawc)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(lineRawc)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("links.example")
        End Try

        ' The file with suffix e fills SenderGroupBoxd.
        Try
            'URL List
            Dim webClientd As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17eLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientd.GetResponse
                Using myStreamd As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderd As New IO.StreamReader(myStreamd)
                        While Not myStreamReaderd.EndOfStream
                            Dim lineRawd As String = myStreamReaderd.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawd = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxd.Items.Add(lineRawd)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(lineRawd)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("links.example")
        End Try

        ' The file with suffix f fills SenderGroupBoxE. Visual Basic names ignore case, so the
        ' capital letters in this block's names matter only for reading.
        Try
            'URL List
            Dim webClientE As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17fLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientE.GetResponse
                Using myStreamE As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderE As New IO.StreamReader(myStreamE)
                        While Not myStreamReaderE.EndOfStream
                            Dim lineRawE As String = myStreamReaderE.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawE = "" Then
                                Else
                                    ' Only non-empty trimmed lines reach this Add when skipping,
                                    ' so SenderGroupBoxE's count then equals the number of lines
                                    ' with visible text.
                                    PlayerControl.SenderGroupBoxE.Items.Add(lineRawE)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(lineRawE)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("links.example")
        End Try

        ' The file with suffix g fills SenderGroupBoxF.
        Try
            'URL List
            Dim webClientF As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17gLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientF.GetResponse
                Using myStreamF As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderF As New IO.StreamReader(myStreamF)
                        While Not myStreamReaderF.EndOfStream
                            Dim lineRawF As String = myStreamReaderF.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawF = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxF.Items.Add(lineRawF)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(lineRawF)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("links.example")
        End Try

        ' The file with suffix h fills SenderGroupBoxG.
        Try
            'URL List
            Dim webClientG As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17hLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientG.GetResponse
                Using myStreamG As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderG As New IO.StreamReader(myStreamG)
                        While Not myStreamReaderG.EndOfStream
                            Dim lineRawG As String = myStreamReaderG.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawG = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxG.Items.Add(lineRawG)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(lineRawG)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("links.example")
        End Try

        ' The file with suffix i fills SenderGroupBoxH. Note that the letter in this block's
        ' variable names follows the file, not the control.
        Try
            'URL List
            Dim webClienti As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17iLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClienti.GetResponse
                Using myStreami As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderi As New IO.StreamReader(myStreami)
                        While Not myStreamReaderi.EndOfStream
                            Dim lineRawi As String = myStreamReaderi.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawi = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxH.Items.Add(lineRawi)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(lineRawi)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback lands in SenderGroupBoxH, the same control the i file feeds.
            PlayerControl.SenderGroupBoxH.Items.Add("links.example")
        End Try

        ' The file with suffix j fills SenderGroupBoxi.
        Try
            'URL List
            Dim webClientj As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17jLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientj.GetResponse
                Using myStreamj As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderj As New IO.StreamReader(myStreamj)
                        While Not myStreamReaderj.EndOfStream
                            Dim lineRawj As String = myStreamReaderj.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawj = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxi.Items.Add(lineRawj)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(lineRawj)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("links.example")
        End Try

        ' The file with suffix k fills SenderGroupBoxj.
        Try
            'URL List
            Dim webClientk As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17kLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientk.GetResponse
                Using myStreamk As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderk As New IO.StreamReader(myStreamk)
                        While Not myStreamReaderk.EndOfStream
                            Dim lineRawk As String = myStreamReaderk.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawk = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxj.Items.Add(lineRawk)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(lineRawk)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("links.example")
        End Try

        ' The file with suffix l fills SenderGroupBoxk.
        Try
            'URL List
            Dim webClientl As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17lLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientl.GetResponse
                Using myStreaml As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderl As New IO.StreamReader(myStreaml)
                        While Not myStreamReaderl.EndOfStream
                            Dim lineRawl As String = myStreamReaderl.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawl = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxk.Items.Add(lineRawl)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(lineRawl)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("links.example")
        End Try

        ' The file with suffix m fills SenderGroupBoxl.
        Try
            'URL List
            Dim webClientm As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17mLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientm.GetResponse
                Using myStreamm As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderm As New IO.StreamReader(myStreamm)
                        While Not myStreamReaderm.EndOfStream
                            Dim lineRawm As String = myStreamReaderm.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawm = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxl.Items.Add(lineRawm)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(lineRawm)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("links.example")
        End Try

        ' The file with suffix n fills SenderGroupBoxm.
        Try
            'URL List
            Dim webClientn As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17nLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientn.GetResponse
                Using myStreamn As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReadern As New IO.StreamReader(myStreamn)
                        While Not myStreamReadern.EndOfStream
                            Dim lineRawn As String = myStreamReadern.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawn = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxm.Items.Add(lineRawn)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(lineRawn)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("links.example")
        End Try

        ' Although this block's variables end in h, it requests the file with suffix o and fills
        ' SenderGroupBoxn. Go by the address and target control, not the variable names.
        Try
            'URL List
            Dim webClienth As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17oLINKS.txt")
            ' The h-suffixed names here are local to this Try, so they do not clash with the block
            ' that fetches the h file. Each block's Using variables are scoped to that block.
            Using myResponse As System.Net.HttpWebResponse = webClienth.GetResponse
                Using myStreamh As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderh As New IO.StreamReader(myStreamh)
                        While Not myStreamReaderh.EndOfStream
                            Dim lineRawh As String = myStreamReaderh.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawh = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxn.Items.Add(lineRawh)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(lineRawh)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The fallback for the o file goes to SenderGroupBoxn.
            PlayerControl.SenderGroupBoxn.Items.Add("links.example")
        End Try

        ' The file with suffix p fills SenderGroupBoxo.
        Try
            'URL List
            Dim webClientp As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17pLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientp.GetResponse
                Using myStreamp As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderp As New IO.StreamReader(myStreamp)
                        While Not myStreamReaderp.EndOfStream
                            Dim lineRawp As String = myStreamReaderp.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawp = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxo.Items.Add(lineRawp)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(lineRawp)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("links.example")
        End Try

        ' The file with suffix q fills SenderGroupBoxp.
        Try
            'URL List
            Dim webClientq As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17qLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientq.GetResponse
                Using myStreamq As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderq As New IO.StreamReader(myStreamq)
                        While Not myStreamReaderq.EndOfStream
                            Dim lineRawq As String = myStreamReaderq.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawq = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxp.Items.Add(lineRawq)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(lineRawq)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("links.example")
        End Try

        ' The file with suffix r fills SenderGroupBoxq.
        Try
            'URL List
            Dim webClientr As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17rLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientr.GetResponse
                Using myStreamr As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaderr As New IO.StreamReader(myStreamr)
                        While Not myStreamReaderr.EndOfStream
                            Dim lineRawr As String = myStreamReaderr.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawr = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxq.Items.Add(lineRawr)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(lineRawr)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("links.example")
        End Try

        ' The file with suffix s fills SenderGroupBoxr.
        Try
            'URL List
            Dim webClients As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17sLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClients.GetResponse
                Using myStreams As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReaders As New IO.StreamReader(myStreams)
                        While Not myStreamReaders.EndOfStream
                            Dim lineRaws As String = myStreamReaders.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRaws = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxr.Items.Add(lineRaws)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(lineRaws)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")
        End Try

        ' The last download, the file with suffix t, fills SenderGroupBoxs. After this block all
        ' twenty lists have had one attempt each, whether or not it succeeded.
        Try
            'URL List
            Dim webClientt As System.Net.WebRequest = System.Net.WebRequest.Create("https://files.example/browse/CATEGORIES/CATL17/CATL17tLINKS.txt")
            Using myResponse As System.Net.HttpWebResponse = webClientt.GetResponse
                Using myStreamt As IO.Stream = myResponse.GetResponseStream
                    Using myStreamReadert As New IO.StreamReader(myStreamt)
                        While Not myStreamReadert.EndOfStream
                            Dim lineRawt As String = myStreamReadert.ReadLine.Trim
                            If skipBlankLines = True Then
                                If lineRawt = "" Then
                                Else
                                    PlayerControl.SenderGroupBoxs.Items.Add(lineRawt)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(lineRawt)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Even if this final download fails, control still reaches the count updates below,
            ' because the exception is handled here.
            PlayerControl.SenderGroupBoxs.Items.Add("links.example")
        End Try

        ' Scan.TransferGroupBox is not filled by this method. Its count label is refreshed here
        ' alongside the others and shows whatever that list already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Each Items.Count is an Integer assigned to a Text property, so it is converted to its
        ' decimal string; 12 items shows as 12. Counts include items left from earlier calls and
        ' any fallback entries, so a failed download into an empty list shows 1.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' The labels run in the same order as the downloads above. Adding a new list needs both a
        ' download block and a matching line here, or its label will not be updated.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' Label e pairs with SenderGroupBoxE, which holds the lines of the file with suffix f,
        ' following the one-letter offset used by the downloads.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        ' Label h pairs with SenderGroupBoxH, which holds the lines of the file with suffix i.
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        ' Label n shows the count for SenderGroupBoxn, which was filled by the block whose
        ' variables end in h, that is, from the file with suffix o.
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' SenderGroupBoxs, holding the t file, is the last list counted. A blank line kept when
        ' skipBlankLines is False counts here just like any other item.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
#End Region

End Class

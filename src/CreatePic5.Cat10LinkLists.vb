Option Compare Text

Imports System.Threading.Thread
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Threading.Timer
Imports Microsoft.Win32
Imports System.Media
Imports System.Net

Imports AxShockwaveFlashObjects
Imports WMPLib
Imports System.Net.Mail

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "Add Files"


    ''' <summary>
    ''' Fills twenty list boxes on PlayerControl, one for each fixed link file under CAT10, then
    ''' writes each list's item count into its label. Every file has its own Try, so a failed
    ''' download adds one fallback entry to that list and the remaining files are still read. Items
    ''' are only appended and nothing here clears a list, so a second call keeps the earlier entries
    ''' and adds the new ones after them. Each request is synchronous and no Timeout is set, so the
    ''' WebRequest default of 100 seconds applies per file. With all twenty files unreachable, the
    ''' call can take about 20 × 100 s, roughly 33 minutes.
    ''' </summary>
    Sub ReturnTextFromURLCat10(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)

        'read the file from the internet
        Try


            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10LINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    ' A StreamReader given no encoding decodes as UTF-8 and switches encoding if
                    ' the file starts with a byte order mark. Disposing it also closes
                    ' responsestream.
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                ' The line was trimmed above, so a line of only spaces or tabs
                                ' counts as blank here. For example, the lines "a", "", "   " and
                                ' "b" add 2 items when skipBlankLines is True and 4 when it is
                                ' False.
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderListBox.Items.Add(nextline)
                                End If

                            Else

                                ' With skipBlankLines False, blank lines become empty items and
                                ' are included in the count shown in the label.
                                PlayerControl.SenderListBox.Items.Add(nextline)

                            End If

                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception

            ' Reached on any exception in the block. That includes no connection, an HTTP error
            ' status such as 404 (which GetResponse raises as a WebException, so an error page is
            ' never read in as links), or a failure part way through reading. Lines added before
            ' the failure stay in the list, so the list can hold part of a file followed by the
            ' fallback entry. The Using blocks have already closed the reader, stream and response
            ' by the time this runs.
            PlayerControl.SenderListBox.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10bLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' From this file on, the file letter runs one ahead of the list name. File b fills
                ' SenderGroupBoxA, c fills SenderGroupBoxb, and so on up to t filling
                ' SenderGroupBoxs. Keep this pairing in mind when adding or moving a block.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxA.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxA.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            ' The fallback entry here stands for file b, not for a file named after
            ' SenderGroupBoxA's letter.
            PlayerControl.SenderGroupBoxA.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10cLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File c goes into SenderGroupBoxb, and its count is shown in PiclistboxLbQtyb.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxb.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxb.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxb.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10dLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File d goes into SenderGroupBoxc.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxc.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxc.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxc.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10eLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File e goes into SenderGroupBoxd.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxd.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxd.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxd.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10fLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File f goes into SenderGroupBoxE. The upper-case E names the same control that a
                ' lower-case e would.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxE.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxE.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxE.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10gLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File g goes into SenderGroupBoxF.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxF.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxF.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxF.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10hLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File h goes into SenderGroupBoxG.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxG.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxG.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxG.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10iLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File i goes into SenderGroupBoxH.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxH.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxH.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxH.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10jLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File j goes into SenderGroupBoxi.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxi.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxi.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxi.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10kLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File k goes into SenderGroupBoxj.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxj.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxj.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxj.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10lLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File l goes into SenderGroupBoxk.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxk.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxk.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxk.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10mLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File m goes into SenderGroupBoxl.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxl.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxl.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxl.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10nLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File n goes into SenderGroupBoxm.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxm.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxm.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxm.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10oLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File o goes into SenderGroupBoxn.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxn.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxn.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxn.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10pLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File p goes into SenderGroupBoxo.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxo.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxo.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxo.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10qLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File q goes into SenderGroupBoxp.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxp.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxp.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxp.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10rLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File r goes into SenderGroupBoxq.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxq.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxq.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxq.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10sLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File s goes into SenderGroupBoxr.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxr.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxr.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            PlayerControl.SenderGroupBoxr.Items.Add("fallback.example")
        End Try

        'read the file from the internet
        Try

            'Create a new request
            Dim request As WebRequest = WebRequest.Create("https://files.example/CATEGORIES/CAT10/CAT10tLINKS.txt")

            'Make the web request and retrieve results
            Using response As HttpWebResponse = request.GetResponse()
                ' File t, the last one, goes into SenderGroupBoxs.
                Using responsestream As System.IO.Stream = response.GetResponseStream()
                    Using reader As New StreamReader(responsestream)
                        'iterate over results line by line
                        While (Not reader.EndOfStream)


                            'Store the next line after trimming it
                            Dim nextline As String = reader.ReadLine().Trim()

                            'if 'skipblanklines' option is checked then check line isn't blank
                            If skipBlankLines = True Then
                                If nextline <> "" Then
                                    'THE NEXT LINES WILL ADD ITEMS FROM THE LINKS FILES
                                    PlayerControl.SenderGroupBoxs.Items.Add(nextline)
                                End If


                            Else


                                PlayerControl.SenderGroupBoxs.Items.Add(nextline)


                            End If

                        End While
                    End Using
                End Using
            End Using

        Catch ex As Exception

            ' After this block all twenty lists hold either downloaded lines, a fallback entry, or
            ' both, so no list is left empty by a failed download.
            PlayerControl.SenderGroupBoxs.Items.Add("fallback.example")
        End Try


        ' This method adds nothing to TransferGroupBox, so this label shows whatever that list
        ' already held.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count

        ' Each count includes any fallback entry and, when skipBlankLines is False, blank lines. A
        ' download that fails before any line is read shows 1. Assigning the Integer Count to Text
        ' relies on implicit conversion to String.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' SenderGroupBoxA holds file b, so this label counts file b's entries, not file a's.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' VB names are case-insensitive, so PiclistboxLbQtye and SenderGroupBoxE pair up the same
        ' way as the other letters.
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
        ' The last list, SenderGroupBoxs, holds file t.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

#End Region

End Class

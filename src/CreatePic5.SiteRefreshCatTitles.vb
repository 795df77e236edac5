' Refreshes the captions of sixty radio buttons on the form from plain-text files on a remote web
' server, one file per button, when the refresh control is clicked. The click handler first checks
' that some network interface is up, then sends sixty blocking HTTP GET requests in a fixed order.
' Each request sits in its own Try, so one failed download blanks only its own button and the rest
' still run. The whole body of each file becomes its button's caption, and one bilingual
' confirmation box appears after the last request. Option Compare Text makes every = comparison of
' strings in this file case-insensitive.
Option Compare Text

Imports System
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Microsoft.Win32
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region " Funciones Externas "

#End Region

#Region " Funciones De Forma Pelnelia "
    ''' <summary>
    ''' Runs entirely on the UI thread. Every GetResponse below blocks until the server answers or
    ''' the request times out, so the form cannot repaint or take input until the handler returns or
    ''' the message box opens. No timeout is set on any request, so each one keeps the
    ''' HttpWebRequest default of 100 seconds. In the worst case, with every host call hanging, that
    ''' is 60 × 100 s = 6000 s, or 100 minutes, before the user gets control back.
    ''' </summary>
    Private Sub SiteRefreshCat_Click(sender As Object, e As EventArgs) Handles SiteRefreshCat.Click
        ' This outer Try only sees exceptions that no inner Catch handles: the availability check
        ' itself and the MsgBox call. Its empty Catch swallows them without a message, so a
        ' failure there ends the handler silently.
        Try
            ' GetIsNetworkAvailable only reports that some non-loopback interface is up. It does
            ' not prove the remote host can be reached, so each download still needs its own Try
            ' below. When it returns False, no request is sent and no caption is touched.
            If Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                ' Downloads the MIX file into RadioButton1, the first of sixty blocks with the
                ' same shape: create a request, read the whole body, close, then assign the
                ' caption. Each block is independent, so a change to one URL or button affects
                ' only that block.
                Try
                    ' For an https URL, WebRequest.Create returns an HttpWebRequest, so the
                    ' DirectCast succeeds. For this server the folder name and the file name
                    ' match: MIX/MIX.txt.
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/MIX/MIX.txt"), HttpWebRequest)
                    ' Declared inside this Try, so the next block can declare its own contenidos
                    ' under the same name. It is only assigned after a response arrives, so a
                    ' failed request never reaches the caption assignment below.
                    Dim contenidos As String
                    ' GetResponse throws a WebException for connection failures and for
                    ' non-success HTTP statuses such as 404. Control then jumps to the Catch,
                    ' which blanks RadioButton1 instead of keeping its earlier text.
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        ' A StreamReader built without an encoding argument decodes as UTF-8 and
                        ' honours a byte-order mark. A file saved in another code page can
                        ' therefore show altered accented characters in the caption.
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        ' ReadToEnd returns the entire body, including any trailing line break. No
                        ' trimming is done, so a file holding "Rock" followed by CRLF yields a
                        ' six-character caption.
                        contenidos = objReader.ReadToEnd()
                        ' Closing the reader also closes the response stream it wraps. The
                        ' response is then closed explicitly, and disposed again when the Using
                        ' block ends.
                        objReader.Close()
                        response.Close()
                    End Using
                    ' ToLower does not change whether the string is empty, and under Option
                    ' Compare Text the comparison ignores case anyway. The test is therefore true
                    ' only for a zero-length body. Both branches leave the caption equal to the
                    ' body: an empty file gives "" either way, and "Mix" is copied unchanged.
                    If contenidos.ToLower = "" Then
                        RadioButton1.Text = ""
                    Else
                        RadioButton1.Text = contenidos
                    End If

                Catch ex As Exception
                    ' Any exception from creating, sending or reading the request lands here, for
                    ' example a DNS failure, a 500 status or a dropped connection. The button is
                    ' left with an empty caption.
                    RadioButton1.Text = ""
                End Try

                ' RadioButton2 is the only button fed from the NewsPelnelia folder. Every other
                ' block reads from the CATEGORIES folder, so moving that folder does not affect
                ' this one.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/NewsPelnelia/CatNews.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    ' Same empty-body test as the first block. A zero-byte CatNews.txt and a
                    ' missing one both end with RadioButton2 blank, one through this branch and
                    ' the other through the Catch.
                    If contenidos.ToLower = "" Then
                        RadioButton2.Text = ""
                    Else
                        RadioButton2.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton2.Text = ""
                End Try

                ' Starts the CATL run of eighteen files, CATL1 to CATL18. They fill RadioButton3
                ' to RadioButton20, so button number = CATL number + 2. Here CATL1 gives 1 + 2 =
                ' 3.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL1/CATL1.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton3.Text = ""
                    Else
                        RadioButton3.Text = contenidos
                    End If
                Catch ex As Exception
                    ' A failure on CATL1 blanks only RadioButton3. Execution continues with CATL2
                    ' in the next block.
                    RadioButton3.Text = ""
                End Try

                ' CATL2 feeds RadioButton4 (2 + 2). Its path repeats the folder name as the file
                ' name, like every file in this group.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton4.Text = ""
                    Else
                        RadioButton4.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton4.Text = ""
                End Try

                ' CATL3 feeds RadioButton5 (3 + 2). The blocks run strictly in source order, so
                ' CATL3 is requested only after the CATL2 request has finished or failed.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL3/CATL3.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton5.Text = ""
                    Else
                        RadioButton5.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton5.Text = ""
                End Try


                ' CATL4 feeds RadioButton6 (4 + 2). The blank lines before this block do not
                ' change anything, since each block stands alone.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    ' For a body "Jazz", ToLower gives "jazz", which is not empty. The Else branch
                    ' then assigns the original "Jazz" with its casing intact.
                    If contenidos.ToLower = "" Then
                        RadioButton6.Text = ""
                    Else
                        RadioButton6.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton6.Text = ""
                End Try

                ' CATL5 feeds RadioButton7 (5 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL5/CATL5.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton7.Text = ""
                    Else
                        RadioButton7.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton7.Text = ""
                End Try

                ' CATL6 feeds RadioButton8 (6 + 2). A slow answer here delays every later block by
                ' the same amount, because the requests are serial.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL6/CATL6.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton8.Text = ""
                    Else
                        RadioButton8.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton8.Text = ""
                End Try

                ' CATL7 feeds RadioButton9 (7 + 2). Note that the RadioButton number and the CATL
                ' number differ by two throughout this run.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton9.Text = ""
                    Else
                        RadioButton9.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton9.Text = ""
                End Try

                ' CATL8 feeds RadioButton10 (8 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL8/CATL8.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton10.Text = ""
                    Else
                        RadioButton10.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton10.Text = ""
                End Try

                ' CATL9 feeds RadioButton11 (9 + 2). The new caption is set on the control at
                ' once, but it usually appears on screen only once the message box pumps window
                ' messages.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL9/CATL9.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton11.Text = ""
                    Else
                        RadioButton11.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton11.Text = ""
                End Try

                ' CATL10 feeds RadioButton12 (10 + 2). The file name must match the folder
                ' exactly, as in CATL10/CATL10.txt.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton12.Text = ""
                    Else
                        RadioButton12.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton12.Text = ""
                End Try

                ' CATL11 feeds RadioButton13 (11 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton13.Text = ""
                    Else
                        RadioButton13.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton13.Text = ""
                End Try

                ' CATL12 feeds RadioButton14 (12 + 2). A redirect is followed by HttpWebRequest by
                ' default, so the caption comes from the final response body.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton14.Text = ""
                    Else
                        RadioButton14.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton14.Text = ""
                End Try

                ' CATL13 feeds RadioButton15 (13 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton15.Text = ""
                    Else
                        RadioButton15.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton15.Text = ""
                End Try

                ' CATL14 feeds RadioButton16 (14 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL14/CATL14.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton16.Text = ""
                    Else
                        RadioButton16.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton16.Text = ""
                End Try

                ' CATL15 feeds RadioButton17 (15 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton17.Text = ""
                    Else
                        RadioButton17.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton17.Text = ""
                End Try

                ' CATL16 feeds RadioButton18 (16 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL16/CATL16.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton18.Text = ""
                    Else
                        RadioButton18.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton18.Text = ""
                End Try

                ' CATL17 feeds RadioButton19 (17 + 2).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL17/CATL17.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton19.Text = ""
                    Else
                        RadioButton19.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton19.Text = ""
                End Try

                ' CATL18 feeds RadioButton20 (18 + 2) and ends the CATL run. Adding a CATL19 would
                ' need a new block and a button number that does not collide with RadioButton21,
                ' which the next group already uses.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton20.Text = ""
                    Else
                        RadioButton20.Text = contenidos
                    End If
                Catch ex As Exception
                    ' A missing CATL18.txt, which makes GetResponse throw for the 404, leaves
                    ' RadioButton20 empty.
                    RadioButton20.Text = ""
                End Try

                ' Starts the CAT run of ten files, CAT1 to CAT10. They fill RadioButton21 to
                ' RadioButton30, so button number = CAT number + 20. Here CAT1 gives 1 + 20 = 21.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT1/CAT1.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    ' Under Option Compare Text, "" compares equal only to a zero-length string. A
                    ' body of a single space therefore goes through the Else branch, and
                    ' RadioButton21 shows a space.
                    If contenidos.ToLower = "" Then
                        RadioButton21.Text = ""
                    Else
                        RadioButton21.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton21.Text = ""
                End Try

                ' CAT2 feeds RadioButton22 (2 + 20).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton22.Text = ""
                    Else
                        RadioButton22.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton22.Text = ""
                End Try

                ' CAT3 feeds RadioButton23 (3 + 20).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton23.Text = ""
                    Else
                        RadioButton23.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton23.Text = ""
                End Try

                ' CAT4 feeds RadioButton24 (4 + 20).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT4/CAT4.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton24.Text = ""
                    Else
                        RadioButton24.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton24.Text = ""
                End Try

                ' CAT5 feeds RadioButton25 (5 + 20). A body with several lines is assigned whole,
                ' with its line breaks.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT5/CAT5.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton25.Text = ""
                    Else
                        RadioButton25.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton25.Text = ""
                End Try

                ' CAT6 feeds RadioButton26 (6 + 20).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton26.Text = ""
                    Else
                        RadioButton26.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton26.Text = ""
                End Try

                ' CAT7 feeds RadioButton27 (7 + 20).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton27.Text = ""
                    Else
                        RadioButton27.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton27.Text = ""
                End Try

                ' CAT8 feeds RadioButton28 (8 + 20).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton28.Text = ""
                    Else
                        RadioButton28.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton28.Text = ""
                End Try

                ' CAT9 feeds RadioButton29 (9 + 20).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT9/CAT9.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton29.Text = ""
                    Else
                        RadioButton29.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton29.Text = ""
                End Try

                ' CAT10 feeds RadioButton30 (10 + 20) and ends the CAT run.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT10/CAT10.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton30.Text = ""
                    Else
                        RadioButton30.Text = contenidos
                    End If
                Catch ex As Exception
                    ' As in every block, the Catch binds ex but does not use it, so nothing
                    ' records why CAT10 failed.
                    RadioButton30.Text = ""
                End Try

                ' Starts the CATB run of thirty files, CATB1 to CATB30. They fill RadioButton31 to
                ' RadioButton60, so button number = CATB number + 30. Here CATB1 gives 1 + 30 =
                ' 31.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB1/CATB1.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton31.Text = ""
                    Else
                        RadioButton31.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton31.Text = ""
                End Try

                ' CATB2 feeds RadioButton32 (2 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB2/CATB2.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton32.Text = ""
                    Else
                        RadioButton32.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton32.Text = ""
                End Try

                ' CATB3 feeds RadioButton33 (3 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton33.Text = ""
                    Else
                        RadioButton33.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton33.Text = ""
                End Try


                ' CATB4 feeds RadioButton34 (4 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB4/CATB4.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton34.Text = ""
                    Else
                        RadioButton34.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton34.Text = ""
                End Try

                ' CATB5 feeds RadioButton35 (5 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton35.Text = ""
                    Else
                        RadioButton35.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton35.Text = ""
                End Try

                ' CATB6 feeds RadioButton36 (6 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB6/CATB6.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton36.Text = ""
                    Else
                        RadioButton36.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton36.Text = ""
                End Try

                ' CATB7 feeds RadioButton37 (7 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB7/CATB7.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton37.Text = ""
                    Else
                        RadioButton37.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton37.Text = ""
                End Try

                ' CATB8 feeds RadioButton38 (8 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB8/CATB8.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton38.Text = ""
                    Else
                        RadioButton38.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton38.Text = ""
                End Try

                ' CATB9 feeds RadioButton39 (9 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB9/CATB9.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton39.Text = ""
                    Else
                        RadioButton39.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton39.Text = ""
                End Try

                ' CATB10 feeds RadioButton40 (10 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB10/CATB10.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton40.Text = ""
                    Else
                        RadioButton40.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton40.Text = ""
                End Try


                ' CATB11 feeds RadioButton41 (11 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton41.Text = ""
                    Else
                        RadioButton41.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton41.Text = ""
                End Try

                ' CATB12 feeds RadioButton42 (12 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton42.Text = ""
                    Else
                        RadioButton42.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton42.Text = ""
                End Try

                ' CATB13 feeds RadioButton43 (13 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton43.Text = ""
                    Else
                        RadioButton43.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton43.Text = ""
                End Try

                ' CATB14 feeds RadioButton44 (14 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB14/CATB14.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton44.Text = ""
                    Else
                        RadioButton44.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton44.Text = ""
                End Try


                ' CATB15 feeds RadioButton45 (15 + 30), the halfway point of the CATB run.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton45.Text = ""
                    Else
                        RadioButton45.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton45.Text = ""
                End Try

                ' CATB16 feeds RadioButton46 (16 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton46.Text = ""
                    Else
                        RadioButton46.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton46.Text = ""
                End Try


                ' CATB17 feeds RadioButton47 (17 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB17/CATB17.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton47.Text = ""
                    Else
                        RadioButton47.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton47.Text = ""
                End Try

                ' CATB18 feeds RadioButton48 (18 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB18/CATB18.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton48.Text = ""
                    Else
                        RadioButton48.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton48.Text = ""
                End Try

                ' CATB19 feeds RadioButton49 (19 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB19/CATB19.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton49.Text = ""
                    Else
                        RadioButton49.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton49.Text = ""
                End Try

                ' CATB20 feeds RadioButton50 (20 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton50.Text = ""
                    Else
                        RadioButton50.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton50.Text = ""
                End Try


                ' CATB21 feeds RadioButton51 (21 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB21/CATB21.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton51.Text = ""
                    Else
                        RadioButton51.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton51.Text = ""
                End Try

                ' CATB22 feeds RadioButton52 (22 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB22/CATB22.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton52.Text = ""
                    Else
                        RadioButton52.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton52.Text = ""
                End Try


                ' CATB23 feeds RadioButton53 (23 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton53.Text = ""
                    Else
                        RadioButton53.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton53.Text = ""
                End Try

                ' CATB24 feeds RadioButton54 (24 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB24/CATB24.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton54.Text = ""
                    Else
                        RadioButton54.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton54.Text = ""
                End Try


                ' CATB25 feeds RadioButton55 (25 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB25/CATB25.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton55.Text = ""
                    Else
                        RadioButton55.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton55.Text = ""
                End Try

                ' CATB26 feeds RadioButton56 (26 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton56.Text = ""
                    Else
                        RadioButton56.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton56.Text = ""
                End Try

                ' CATB27 feeds RadioButton57 (27 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB27/CATB27.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton57.Text = ""
                    Else
                        RadioButton57.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton57.Text = ""
                End Try


                ' CATB28 feeds RadioButton58 (28 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton58.Text = ""
                    Else
                        RadioButton58.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton58.Text = ""
                End Try

                ' CATB29 feeds RadioButton59 (29 + 30).
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB29/CATB29.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    If contenidos.ToLower = "" Then
                        RadioButton59.Text = ""
                    Else
                        RadioButton59.Text = contenidos
                    End If
                Catch ex As Exception
                    RadioButton59.Text = ""
                End Try

                ' CATB30 feeds RadioButton60 (30 + 30). This is the last of the sixty blocks: 2
                ' single files, 18 CATL, 10 CAT and 30 CATB.
                Try
                    Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB30/CATB30.txt"), HttpWebRequest)
                    Dim contenidos As String
                    Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                        Dim objReader As New StreamReader(response.GetResponseStream())
                        contenidos = objReader.ReadToEnd()
                        objReader.Close()
                        response.Close()
                    End Using
                    ' The last caption assignment. Once it runs, every one of RadioButton1 to
                    ' RadioButton60 holds either its file's body or an empty string.
                    If contenidos.ToLower = "" Then
                        RadioButton60.Text = ""
                    Else
                        RadioButton60.Text = contenidos
                    End If
                Catch ex As Exception
                    ' A failure here blanks RadioButton60, and control still falls through to the
                    ' confirmation message below.
                    RadioButton60.Text = ""
                End Try


                ' Shown whenever the network check passed, however many of the sixty downloads
                ' failed, so blank buttons are the only sign of a failure. vbOKOnly is zero, so
                ' adding it leaves the style equal to Information. vbCr puts the English and
                ' Spanish sentences on separate lines.
                MsgBox("Links were Updated." + vbCr + "Los Enlaces fueron Actualizados.", MsgBoxStyle.Information + vbOKOnly, "Pelnelia")
            Else
                ' With no network interface up, the handler returns here. No request is sent, no
                ' message is shown, and every caption keeps its previous text.
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class

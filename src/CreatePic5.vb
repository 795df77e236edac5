' Fills the captions of sixty radio buttons on the CreatePic5 form with text downloaded from sixty
' small text files on one web host. SiteRefresher first checks that a network interface is up. It
' then runs a fixed sequence of blocks. Each block issues a synchronous HTTP GET, reads the whole
' body as one string and writes it to one button's Text, or writes an empty string if anything in
' that block throws. The blocks share no state except the form's controls, so a failed download
' blanks only its own button and the sequence carries on. Option Compare Text makes every =
' comparison of strings in this file a case-insensitive text comparison.
Option Compare Text

Imports System
Imports System.IO
Imports System.Security.Permissions
Imports System.Net
Imports System.Net.Mail
Imports Microsoft.Win32

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs entirely on the calling thread and returns only after all sixty requests have either
    ''' finished or failed, because each GetResponse call blocks until the server answers or the
    ''' request times out. Since it writes control properties, it must run on the thread that
    ''' created the form's controls. The URL-to-button mapping is positional: MIX feeds
    ''' RadioButton1, CatNews feeds RadioButton2, CATL1 to CATL18 feed RadioButton3 to
    ''' RadioButton20, CAT1 to CAT10 feed RadioButton21 to RadioButton30, and CATB1 to CATB30 feed
    ''' RadioButton31 to RadioButton60.
    ''' </summary>
    Public Sub SiteRefresher()
        ' The outer Try has an empty Catch, so anything that escapes the inner blocks ends the
        ' method silently. That includes an exception thrown from inside one of the inner Catch
        ' clauses, for example by the Text assignment there. Such an exception lands here, and
        ' every block after the one that raised it is skipped, leaving those buttons with their
        ' previous captions.
        Try
            ' GetIsNetworkAvailable reports whether any interface other than loopback or tunnel is
            ' up; it does not prove the host is reachable. When it returns False, no button is
            ' touched at all, so every caption keeps whatever it held before the call instead of
            ' being cleared. That differs from a failed request below, which does clear its
            ' caption.
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then

                ' First block: MIX.txt in the CATEGORIES folder supplies RadioButton1. Every block
                ' in this method has the same shape and does not depend on its neighbours. A block
                ' can therefore be moved, removed or pointed at another file without touching the
                ' others, as long as each button is still written by exactly one block.
                Try
                    ' These locals are declared inside the Try, so each block gets a fresh set and
                    ' the same names can be reused in every block without clashing. Nothing read
                    ' in one block survives into the next.
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/MIX/MIX.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    ' Using on the already obtained response makes sure it is disposed at End
                    ' Using even if reading the stream throws, which releases the connection
                    ' before control reaches the Catch. The StreamReader built on the response
                    ' stream decodes the body as UTF-8 unless the body begins with a byte order
                    ' mark for another encoding; any charset in the HTTP headers is not consulted.
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        ' Closing the reader also closes the response stream it wraps. If
                        ' ReadToEnd throws, this line and the next are skipped, and only the End
                        ' Using disposal cleans up the response.
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' Under Option Compare Text this = is a text comparison, and only an empty
                    ' string (or Nothing) equals an empty string, so ToLower does not change which
                    ' branch is taken. ReadToEnd returns an empty string, not Nothing, for a
                    ' zero-byte body, so an empty MIX.txt takes this branch.
                    If Result.ToLower = "" Then
                        Me.RadioButton1.Text = ""
                    Else
                        ' The body is used exactly as read, because ReadToEnd does not trim. A
                        ' file saved as a word followed by a line break gives a caption that
                        ' contains that line break, and a very long file becomes a very long
                        ' caption.
                        Me.RadioButton1.Text = Result
                    End If

                Catch ex As Exception
                    ' Any failure in this block blanks RadioButton1 and lets execution fall
                    ' through to the next block. Failures include name resolution, a refused
                    ' connection, a timeout, a certificate rejected by HTTPS validation, or the
                    ' WebException that GetResponse raises for a non-success status such as 404. A
                    ' caption loaded by an earlier call is lost on such a transient error.
                    Me.RadioButton1.Text = ""
                End Try

                ' RadioButton2 is the only button fed from outside the CATEGORIES folder. Its text
                ' comes from CatNews.txt under NewsPelnelia, so moving the category files does not
                ' affect it.
                Try
                    ' The CatNews request uses the same per-block pattern as the category blocks.
                    ' A failure here blanks RadioButton2 alone, and the CATL blocks that follow
                    ' still run.
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/NewsPelnelia/CatNews.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    ' The response is disposed here even if the read fails, so a broken CatNews
                    ' download does not leave a connection open while the remaining fifty-eight
                    ' requests are made.
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' A zero-length CatNews.txt and a failed request both leave RadioButton2 with
                    ' an empty caption, so the caption alone cannot tell the two apart.
                    If Result.ToLower = "" Then
                        Me.RadioButton2.Text = ""
                    Else
                        Me.RadioButton2.Text = Result
                    End If

                Catch ex As Exception
                    ' A failure blanks only RadioButton2; the next block starts with fresh locals,
                    ' because its own declarations shadow nothing from this one.
                    Me.RadioButton2.Text = ""
                End Try

                ' CATL1 feeds RadioButton3. From here through the CATL18 block, the button number
                ' is the CATL number plus two, so CATL1 gives 1 + 2 = 3. Every URL under
                ' CATEGORIES repeats the folder name as the file name, as in CATL1/CATL1.txt, so
                ' adding a category takes a new folder holding a text file of the same name.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL1/CATL1.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' The check only chooses between an empty caption and the body itself, so
                    ' RadioButton3 shows exactly the bytes of CATL1.txt as decoded text, or
                    ' nothing.
                    If Result.ToLower = "" Then
                        Me.RadioButton3.Text = ""
                    Else
                        Me.RadioButton3.Text = Result
                    End If

                Catch ex As Exception
                    Me.RadioButton3.Text = ""
                End Try

                ' CATL2 feeds RadioButton4 (2 + 2). Requests go out strictly one after another,
                ' and each one waits for the one before it to finish.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton4.Text = ""
                    Else
                        Me.RadioButton4.Text = Result
                    End If

                Catch ex As Exception
                    ' If CATL2.txt is missing on the server, GetResponse throws before Result is
                    ' assigned, so the If above never runs and this line blanks RadioButton4.
                    Me.RadioButton4.Text = ""
                End Try

                ' CATL3 feeds RadioButton5 (3 + 2). The request keeps HttpWebRequest's default
                ' timeout of 100 seconds. A host that accepts the connection but never answers can
                ' therefore hold this single block for up to 100 seconds before it falls to its
                ' Catch.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL3/CATL3.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton5.Text = ""
                    Else
                        Me.RadioButton5.Text = Result
                    End If

                Catch ex As Exception
                    ' A timeout surfaces as a WebException and ends here, blanking RadioButton5
                    ' while later blocks still try their own files.
                    Me.RadioButton5.Text = ""
                End Try

                ' CATL4 feeds RadioButton6 (4 + 2). Redirects are followed automatically by
                ' HttpWebRequest, so a moved file still fills the caption as long as the final
                ' response succeeds.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton6.Text = ""
                    Else
                        Me.RadioButton6.Text = Result
                    End If

                Catch ex As Exception
                    ' Blank caption for RadioButton6 on any failure in the CATL4 block.
                    Me.RadioButton6.Text = ""
                End Try

                ' CATL5 feeds RadioButton7 (5 + 2). Because the same locals are redeclared in each
                ' Try, renaming them in one block does not affect the others.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL5/CATL5.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' A body that is only whitespace is not empty, so it takes the Else branch and
                    ' RadioButton7 gets a caption of spaces or line breaks rather than a blank
                    ' one.
                    If Result.ToLower = "" Then
                        Me.RadioButton7.Text = ""
                    Else
                        Me.RadioButton7.Text = Result
                    End If

                Catch ex As Exception
                    Me.RadioButton7.Text = ""
                End Try

                ' CATL6 feeds RadioButton8 (6 + 2). If this method runs on the UI thread, the
                ' message loop is blocked for the whole sequence, so the new captions usually
                ' appear on screen only after the method returns.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL6/CATL6.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton8.Text = ""
                    Else
                        Me.RadioButton8.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton8; a cross-thread access error raised by this assignment
                    ' would itself escape to the outer Catch and stop all later blocks.
                    Me.RadioButton8.Text = ""
                End Try

                ' CATL7 feeds RadioButton9 (7 + 2 = 9). To insert a new CATL block, the
                ' CATL-plus-two rule means every later CATL button would shift, so matching the
                ' form's buttons matters more than the order of the blocks.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton9.Text = ""
                    Else
                        Me.RadioButton9.Text = Result
                    End If

                Catch ex As Exception
                    ' RadioButton9 is cleared on failure, which replaces any caption from an
                    ' earlier successful refresh.
                    Me.RadioButton9.Text = ""
                End Try

                ' CATL8 feeds RadioButton10 (8 + 2). The four locals are declared with explicit
                ' types, and the result of HttpWebRequest.Create is stored straight into the
                ' HttpWebRequest variable.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL8/CATL8.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton10.Text = ""
                    Else
                        Me.RadioButton10.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure in the CATL8 block blanks RadioButton10 and moves on.
                    Me.RadioButton10.Text = ""
                End Try

                ' CATL9 feeds RadioButton11 (9 + 2). Only the URL and the target button differ
                ' from the blocks around it.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL9/CATL9.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' Case makes no difference to this test under Option Compare Text, and an
                    ' empty string has no case, so only a truly empty CATL9 body blanks
                    ' RadioButton11 here.
                    If Result.ToLower = "" Then
                        Me.RadioButton11.Text = ""
                    Else
                        Me.RadioButton11.Text = Result
                    End If

                Catch ex As Exception
                    Me.RadioButton11.Text = ""
                End Try

                ' CATL10 feeds RadioButton12 (10 + 2). Folder and file names with two-digit
                ' numbers follow the same pattern, CATL10/CATL10.txt.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton12.Text = ""
                    Else
                        Me.RadioButton12.Text = Result
                    End If

                Catch ex As Exception
                    ' Blank RadioButton12 on any exception in this block.
                    Me.RadioButton12.Text = ""
                End Try

                ' CATL11 feeds RadioButton13 (11 + 2). The response is read whole with ReadToEnd,
                ' so the caption is set only once the entire body has arrived, never partly.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton13.Text = ""
                    Else
                        Me.RadioButton13.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton13 when the CATL11 request or read fails.
                    Me.RadioButton13.Text = ""
                End Try

                ' CATL12 feeds RadioButton14 (12 + 2). The worst case for the whole method is
                ' sixty consecutive timeouts, roughly 60 × 100 seconds, which is 6000 seconds of
                ' blocking.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton14.Text = ""
                    Else
                        Me.RadioButton14.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton14 after a failed CATL12 download.
                    Me.RadioButton14.Text = ""
                End Try

                ' CATL13 feeds RadioButton15 (13 + 2). A certificate error on the HTTPS connection
                ' is raised from GetResponse and handled by this block's Catch like any other
                ' failure.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton15.Text = ""
                    Else
                        Me.RadioButton15.Text = Result
                    End If

                Catch ex As Exception
                    ' RadioButton15 becomes blank on failure.
                    Me.RadioButton15.Text = ""
                End Try

                ' CATL14 feeds RadioButton16 (14 + 2). Nothing in this block reads any other
                ' button, so the CATL14 text cannot depend on what the previous files returned.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL14/CATL14.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton16.Text = ""
                    Else
                        Me.RadioButton16.Text = Result
                    End If

                Catch ex As Exception
                    ' Blank RadioButton16 if the CATL14 block throws.
                    Me.RadioButton16.Text = ""
                End Try

                ' CATL15 feeds RadioButton17 (15 + 2). The explicit Close calls run before End
                ' Using, and End Using then disposes the response object again after it is closed.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton17.Text = ""
                    Else
                        Me.RadioButton17.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton17 on any failure.
                    Me.RadioButton17.Text = ""
                End Try

                ' CATL16 feeds RadioButton18 (16 + 2). Each request opens its own HTTP exchange;
                ' no response or reader object is shared between blocks.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL16/CATL16.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton18.Text = ""
                    Else
                        Me.RadioButton18.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton18 after a failed CATL16 request.
                    Me.RadioButton18.Text = ""
                End Try

                ' CATL17 feeds RadioButton19 (17 + 2). The network check at the top is made only
                ' once, so losing the connection partway through turns every remaining block into
                ' a failure that blanks its button.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL17/CATL17.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton19.Text = ""
                    Else
                        Me.RadioButton19.Text = Result
                    End If

                Catch ex As Exception
                    ' Blank RadioButton19 on failure.
                    Me.RadioButton19.Text = ""
                End Try

                ' CATL18 feeds RadioButton20 (18 + 2 = 20), the last of the CATL range. The next
                ' block switches to the CAT series, whose offset is different.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton20.Text = ""
                    Else
                        Me.RadioButton20.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton20, the final CATL caption, on failure.
                    Me.RadioButton20.Text = ""
                End Try

                ' CAT1 feeds RadioButton21. From here through CAT10, the button number is the CAT
                ' number plus twenty, so CAT1 gives 1 + 20 = 21. The CAT folders sit beside the
                ' CATL folders under CATEGORIES.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT1/CAT1.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' An empty CAT1.txt leaves RadioButton21 blank, just as a failed request does.
                    If Result.ToLower = "" Then
                        Me.RadioButton21.Text = ""
                    Else
                        Me.RadioButton21.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton21 when the CAT1 block throws.
                    Me.RadioButton21.Text = ""
                End Try

                ' CAT2 feeds RadioButton22 (2 + 20). The text is shown exactly as downloaded,
                ' including any surrounding spaces.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton22.Text = ""
                    Else
                        Me.RadioButton22.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton22.
                    Me.RadioButton22.Text = ""
                End Try

                ' CAT3 feeds RadioButton23 (3 + 20). Since only the Text property is written, the
                ' button's checked state and other properties are left as they were.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton23.Text = ""
                    Else
                        Me.RadioButton23.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton23 on failure.
                    Me.RadioButton23.Text = ""
                End Try

                ' CAT4 feeds RadioButton24 (4 + 20). A non-success HTTP status makes GetResponse
                ' throw, so an error page served by the host never becomes a caption.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT4/CAT4.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton24.Text = ""
                    Else
                        Me.RadioButton24.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton24.
                    Me.RadioButton24.Text = ""
                End Try

                ' CAT5 feeds RadioButton25 (5 + 20). The same shared pattern applies: request,
                ' read whole body, close, then choose between the body and an empty caption.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT5/CAT5.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        ' Zero-length CAT5 body blanks RadioButton25.
                        Me.RadioButton25.Text = ""
                    Else
                        Me.RadioButton25.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton25 after any exception in the CAT5 block.
                    Me.RadioButton25.Text = ""
                End Try

                ' CAT6 feeds RadioButton26 (6 + 20). The order of the blocks only decides the
                ' order of the requests; each button's caption is fixed by the block that names
                ' it.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton26.Text = ""
                    Else
                        Me.RadioButton26.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton26 on failure.
                    Me.RadioButton26.Text = ""
                End Try

                ' CAT7 feeds RadioButton27 (7 + 20). The URL is a literal string, so moving the
                ' host or the folder means editing every block that uses it.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton27.Text = ""
                    Else
                        Me.RadioButton27.Text = Result
                    End If

                Catch ex As Exception
                    ' Blank RadioButton27 if the CAT7 block fails.
                    Me.RadioButton27.Text = ""
                End Try

                ' CAT8 feeds RadioButton28 (8 + 20).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton28.Text = ""
                    Else
                        Me.RadioButton28.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton28.
                    Me.RadioButton28.Text = ""
                End Try

                ' CAT9 feeds RadioButton29 (9 + 20). Decoding assumes UTF-8 when the file has no
                ' byte order mark, so a file saved in another encoding without a mark may show
                ' altered characters.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT9/CAT9.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton29.Text = ""
                    Else
                        Me.RadioButton29.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton29.
                    Me.RadioButton29.Text = ""
                End Try

                ' CAT10 feeds RadioButton30 (10 + 20 = 30), the last of the CAT range. The CATB
                ' series that follows uses an offset of thirty.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT10/CAT10.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton30.Text = ""
                    Else
                        Me.RadioButton30.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton30 on failure.
                    Me.RadioButton30.Text = ""
                End Try

                ' CATB1 feeds RadioButton31. From here to the end, the button number is the CATB
                ' number plus thirty, so CATB1 gives 1 + 30 = 31 and CATB30 gives 60, the last
                ' button written.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB1/CATB1.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' Empty CATB1 body leaves RadioButton31 blank.
                    If Result.ToLower = "" Then
                        Me.RadioButton31.Text = ""
                    Else
                        Me.RadioButton31.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton31 when the CATB1 block throws.
                    Me.RadioButton31.Text = ""
                End Try

                ' CATB2 feeds RadioButton32 (2 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB2/CATB2.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton32.Text = ""
                    Else
                        Me.RadioButton32.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton32 on failure.
                    Me.RadioButton32.Text = ""
                End Try

                ' CATB3 feeds RadioButton33 (3 + 30). The CATB range is the longest of the series,
                ' at thirty consecutive blocks.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton33.Text = ""
                    Else
                        Me.RadioButton33.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton33.
                    Me.RadioButton33.Text = ""
                End Try

                ' CATB4 feeds RadioButton34 (4 + 30). Each block catches Exception, so any error
                ' type raised inside the Try, not just network errors, ends in a blank caption.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB4/CATB4.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton34.Text = ""
                    Else
                        Me.RadioButton34.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton34.
                    Me.RadioButton34.Text = ""
                End Try

                ' CATB5 feeds RadioButton35 (5 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton35.Text = ""
                    Else
                        Me.RadioButton35.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton35.
                    Me.RadioButton35.Text = ""
                End Try

                ' CATB6 feeds RadioButton36 (6 + 30). No request headers, credentials or method
                ' are set, so each call is a plain GET with the library defaults.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB6/CATB6.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton36.Text = ""
                    Else
                        Me.RadioButton36.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton36 after a failed CATB6 download.
                    Me.RadioButton36.Text = ""
                End Try

                ' CATB7 feeds RadioButton37 (7 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB7/CATB7.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton37.Text = ""
                    Else
                        Me.RadioButton37.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton37 on failure.
                    Me.RadioButton37.Text = ""
                End Try

                ' CATB8 feeds RadioButton38 (8 + 30). The caught exception is not logged or shown,
                ' so the only visible trace of a failed download is the empty caption.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB8/CATB8.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton38.Text = ""
                    Else
                        Me.RadioButton38.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton38.
                    Me.RadioButton38.Text = ""
                End Try

                ' CATB9 feeds RadioButton39 (9 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB9/CATB9.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton39.Text = ""
                    Else
                        Me.RadioButton39.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton39.
                    Me.RadioButton39.Text = ""
                End Try

                ' CATB10 feeds RadioButton40 (10 + 30). Two-digit CATB folders follow the same
                ' naming, CATB10/CATB10.txt.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB10/CATB10.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton40.Text = ""
                    Else
                        Me.RadioButton40.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton40.
                    Me.RadioButton40.Text = ""
                End Try

                ' CATB11 feeds RadioButton41 (11 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton41.Text = ""
                    Else
                        Me.RadioButton41.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton41 on failure.
                    Me.RadioButton41.Text = ""
                End Try

                ' CATB12 feeds RadioButton42 (12 + 30 = 42).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton42.Text = ""
                    Else
                        Me.RadioButton42.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton42 on any failure of the CATB12 block.
                    Me.RadioButton42.Text = ""
                End Try

                ' CATB13 feeds RadioButton43 (13 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton43.Text = ""
                    Else
                        Me.RadioButton43.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton43.
                    Me.RadioButton43.Text = ""
                End Try

                ' CATB14 feeds RadioButton44 (14 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB14/CATB14.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton44.Text = ""
                    Else
                        Me.RadioButton44.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton44.
                    Me.RadioButton44.Text = ""
                End Try

                ' CATB15 feeds RadioButton45 (15 + 30), halfway through the CATB range.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton45.Text = ""
                    Else
                        Me.RadioButton45.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton45.
                    Me.RadioButton45.Text = ""
                End Try

                ' CATB16 feeds RadioButton46 (16 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton46.Text = ""
                    Else
                        Me.RadioButton46.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton46 on failure.
                    Me.RadioButton46.Text = ""
                End Try

                ' CATB17 feeds RadioButton47 (17 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB17/CATB17.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton47.Text = ""
                    Else
                        Me.RadioButton47.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton47.
                    Me.RadioButton47.Text = ""
                End Try

                ' CATB18 feeds RadioButton48 (18 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB18/CATB18.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton48.Text = ""
                    Else
                        Me.RadioButton48.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton48 after a failed CATB18 download.
                    Me.RadioButton48.Text = ""
                End Try

                ' CATB19 feeds RadioButton49 (19 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB19/CATB19.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton49.Text = ""
                    Else
                        Me.RadioButton49.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton49.
                    Me.RadioButton49.Text = ""
                End Try

                ' CATB20 feeds RadioButton50 (20 + 30 = 50).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton50.Text = ""
                    Else
                        Me.RadioButton50.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton50.
                    Me.RadioButton50.Text = ""
                End Try

                ' CATB21 feeds RadioButton51 (21 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB21/CATB21.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton51.Text = ""
                    Else
                        Me.RadioButton51.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton51 on failure.
                    Me.RadioButton51.Text = ""
                End Try

                ' CATB22 feeds RadioButton52 (22 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB22/CATB22.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton52.Text = ""
                    Else
                        Me.RadioButton52.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton52.
                    Me.RadioButton52.Text = ""
                End Try

                ' CATB23 feeds RadioButton53 (23 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton53.Text = ""
                    Else
                        Me.RadioButton53.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton53.
                    Me.RadioButton53.Text = ""
                End Try

                ' CATB24 feeds RadioButton54 (24 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB24/CATB24.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton54.Text = ""
                    Else
                        Me.RadioButton54.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton54.
                    Me.RadioButton54.Text = ""
                End Try

                ' CATB25 feeds RadioButton55 (25 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB25/CATB25.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton55.Text = ""
                    Else
                        Me.RadioButton55.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton55.
                    Me.RadioButton55.Text = ""
                End Try

                ' CATB26 feeds RadioButton56 (26 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton56.Text = ""
                    Else
                        Me.RadioButton56.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton56 on failure.
                    Me.RadioButton56.Text = ""
                End Try

                ' CATB27 feeds RadioButton57 (27 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB27/CATB27.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton57.Text = ""
                    Else
                        Me.RadioButton57.Text = Result
                    End If

                Catch ex As Exception
                    ' Clears RadioButton57.
                    Me.RadioButton57.Text = ""
                End Try

                ' CATB28 feeds RadioButton58 (28 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton58.Text = ""
                    Else
                        Me.RadioButton58.Text = Result
                    End If

                Catch ex As Exception
                    ' Blanks RadioButton58.
                    Me.RadioButton58.Text = ""
                End Try

                ' CATB29 feeds RadioButton59 (29 + 30).
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB29/CATB29.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    If Result.ToLower = "" Then
                        Me.RadioButton59.Text = ""
                    Else
                        Me.RadioButton59.Text = Result
                    End If

                Catch ex As Exception
                    ' Failure blanks RadioButton59.
                    Me.RadioButton59.Text = ""
                End Try

                ' CATB30 feeds RadioButton60 (30 + 30 = 60), the last block and the last button
                ' the method writes. Unlike the blocks before it, each of its branches ends with
                ' Exit Try.
                Try
                    Dim MyWebRequest As HttpWebRequest
                    Dim MyWebResponse As HttpWebResponse
                    Dim MyStreamReader As StreamReader
                    Dim Result As String

                    'Create Request
                    MyWebRequest = HttpWebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB30/CATB30.txt")
                    'Create Response
                    MyWebResponse = MyWebRequest.GetResponse()
                    Using MyWebResponse
                        'Get Stream
                        MyStreamReader = New StreamReader(MyWebResponse.GetResponseStream())
                        'Read Stream
                        Result = MyStreamReader.ReadToEnd()
                        MyStreamReader.Close()
                        MyWebResponse.Close()
                    End Using
                    ' An empty CATB30 body takes this branch, giving RadioButton60 an empty
                    ' caption.
                    If Result.ToLower = "" Then
                        Me.RadioButton60.Text = ""
                        ' Exit Try leaves the innermost Try statement that contains it, so control
                        ' jumps past this block's End Try. Because nothing follows that End Try
                        ' inside the network check, the method then finishes through the outer
                        ' Try.
                        Exit Try
                    Else
                        Me.RadioButton60.Text = Result
                        ' Same jump after a non-empty caption has been written; nothing else in
                        ' the method runs after RadioButton60 is set.
                        Exit Try
                    End If

                Catch ex As Exception
                    Me.RadioButton60.Text = ""
                    ' Inside a Catch, Exit Try also leaves the whole Try statement. Blanking
                    ' RadioButton60 is therefore the final action before the method returns.
                    Exit Try
                End Try

            End If

        Catch ex As Exception

        End Try

    End Sub

End Class

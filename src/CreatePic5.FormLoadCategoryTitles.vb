' Fades the form in when it loads, then fills its captions from small remote text files and points
' the embedded browser at a weekly link. One request fetches the week link into
' CreatePic14.LinkWeek, and sixty more fill the captions of RadioButton1 through RadioButton60.
' Each request sits in its own Try, so one failed download blanks just its own button and the rest
' still run. All requests are synchronous on the load handler's thread and run in a fixed order,
' and each network section is skipped when no interface reports as available. The final Navigate
' reads LinkWeek back, so the week-link step must come before it, and any exception escaping the
' inner handlers ends the whole handler silently.
Option Compare Text

Imports System.IO
Imports WMPLib
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Net
Partial Public Class CreatePic5
    Inherits Form


    ''' <summary>
    ''' Handles the form's Load event. The fade, Timer5's start and every download all finish before
    ''' this handler returns, so the form settles on its final captions only after each request has
    ''' completed or failed.
    ''' </summary>
    Private Sub CreatePic5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Outer guard: an exception not caught by the per-request handlers, for example from
        ' pcolorsTrans or the fade loop, jumps straight to the empty Catch at the end and skips
        ' every later step, including the browser navigation.
        Try

            ' Enabled before Opacity is changed in the fade loop below.
            AllowTransparency = True
            ' Runs before the fade, so its effects are in place from the first visible frame; if
            ' it throws, the outer Catch skips everything that follows.
            pcolorsTrans()
            ' Lets CreatePictureBox1 accept drag-and-drop; DragEnter and DragDrop are raised only
            ' for a control whose AllowDrop is True.
            CreatePictureBox1.AllowDrop = True
            ' Fade counter, starting fully transparent and stepped by 0.1.
            Dim opa As Double = 0
            ' Because 0.1 is not exact in binary, ten additions give about 0.9999999999999999 and
            ' eleven about 1.0999999999999999, which still passes the <= 1.1 test. The body
            ' therefore runs twelve times, with opa from 0 up to about 1.1, and the loop exits
            ' once opa reaches about 1.2.
            Do
                ' The last two passes (about 1.0 and 1.1) leave the form at or near full opacity,
                ' so they mostly add delay.
                Me.Opacity = opa
                ' Forces an immediate repaint; no messages are processed while this loop holds the
                ' thread, so without it the new opacity would not show until the handler returns.
                Me.Refresh()
                ' 25 ms per pass times 12 passes holds the load handler for roughly 300 ms before
                ' any download starts.
                Threading.Thread.Sleep(25)
                ' Incremented after the assignment, so the first frame shown is at 0 and the loop
                ' test sees the already advanced value.
                opa += 0.1
            Loop While opa <= 1.1
            ' Started after the fade but before the downloads; a Windows Forms timer raises Tick
            ' through the message loop, so no tick can run until this handler returns.
            Timer5.Start()
            ' Set before the Navigate at the end, so script errors on the loaded page do not raise
            ' error dialogs.
            WebBrowser1.ScriptErrorsSuppressed = True
            ' Verifier que le reseau est disponible
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                ' Week-link request. It runs before the category section because the Navigate at
                ' the end uses the LinkWeek text it produces.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    ' WebRequest.Create returns a WebRequest; DirectCast to HttpWebRequest
                    ' succeeds for an https address and would otherwise throw
                    ' InvalidCastException, which the Catch turns into the fallback.
                    Request = DirectCast(WebRequest.Create("https://files.example/NewsPelnelia/PelneliaNewsWeekLink.txt"), HttpWebRequest)
                    Dim nextline As String
                    ' GetResponse is synchronous and throws WebException for a failed connection
                    ' or a non-success status such as 404, so a missing file lands in the Catch,
                    ' not in the empty-text branch. A server that accepts the connection but never
                    ' answers can hold this line for the default 100-second request timeout.
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    ' Using disposes Response even if ReadToEnd throws; the Close calls inside
                    ' repeat that on the normal path.
                    Using Response
                        ' With no encoding argument StreamReader decodes UTF-8 unless a byte-order
                        ' mark at the start of the body says otherwise.
                        Reader = New StreamReader(Response.GetResponseStream)
                        ' Reads the entire body with line breaks kept; nothing is trimmed, so a
                        ' trailing newline in the file stays in the value.
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    ' Under Option Compare Text this = is case-insensitive, and lowercasing cannot
                    ' make a non-empty string empty, so the test is just "the body has zero
                    ' characters". A body holding only a space or a newline counts as non-empty.
                    If nextline.ToLower = "" Then
                        ' Empty body: LinkWeek and Personal.CurrentPage both receive the same
                        ' fixed fallback address.
                        CreatePic14.LinkWeek.Text = "startpage.example"
                        ' This empty-body path is the only place Personal.CurrentPage is written;
                        ' the non-empty and exception paths leave it as it was.
                        Personal.CurrentPage.Text = "startpage.example"
                    Else
                        ' A non-empty body is stored lowercased, for example "News/Week12" becomes
                        ' "news/week12"; a trailing newline from the file stays part of the value.
                        CreatePic14.LinkWeek.Text = nextline.ToLower
                    End If
                Catch ex As Exception
                    ' Any failure in the cast, request or read falls back to the fixed address for
                    ' LinkWeek only. When no network is reported at all, this whole block is
                    ' skipped and LinkWeek keeps its earlier text.
                    CreatePic14.LinkWeek.Text = "startpage.example"
                End Try
            End If
            ' Checked again rather than reusing the first result, and the category downloads are
            ' skipped as a group when no interface is up. GetIsNetworkAvailable reports only that
            ' some interface is usable, not that the server answers, so individual failures still
            ' go through each block's Catch.
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                ' Each request below sits in its own Try, so one failure blanks only its own radio
                ' button and the next request still runs. The Dim names are scoped to each Try and
                ' reused block after block.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    ' MIX fills RadioButton1, the first of the sixty captions.
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/MIX/MIX.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    ' Same emptiness test as for the week link: an empty file gives a blank
                    ' caption.
                    If nextline.ToLower = "" Then
                        Me.RadioButton1.Text = ""
                    Else
                        ' The caption receives nextline itself, not the lowercased copy made for
                        ' the test, so the title keeps the capitalisation and line breaks it has
                        ' in the file.
                        Me.RadioButton1.Text = nextline
                    End If
                Catch ex As Exception
                    ' On failure the caption is set to empty, replacing whatever text the button
                    ' had before, so a blank button means either an empty file or a failed
                    ' request.
                    Me.RadioButton1.Text = ""
                End Try
                ' CatNews is read from the NewsPelnelia folder, like the week link, not from
                ' CATEGORIES. Otherwise this block works like the one above and fills
                ' RadioButton2.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/NewsPelnelia/CatNews.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton2.Text = ""
                    Else
                        Me.RadioButton2.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton2.Text = ""
                End Try
                ' CATL group begins: CATL1 through CATL18 fill RadioButton3 through RadioButton20,
                ' so CATLn goes to RadioButton(n + 2); here 1 + 2 = 3.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL1/CATL1.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton3.Text = ""
                    Else
                        Me.RadioButton3.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton3.Text = ""
                End Try
                ' CATL2 fills RadioButton4 (2 + 2). This request starts only after the CATL1
                ' request has finished or failed; the blocks run strictly one after another on the
                ' load thread.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATL2.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton4.Text = ""
                    Else
                        Me.RadioButton4.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton4.Text = ""
                End Try
                ' CATL3 fills RadioButton5 (3 + 2). Folder and file name carry the same token, so
                ' renaming this category on the server means changing both parts of the address.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL3/CATL3.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton5.Text = ""
                    Else
                        Me.RadioButton5.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton5.Text = ""
                End Try
                ' CATL4 fills RadioButton6. Because ReadToEnd keeps line breaks, a two-line file
                ' yields a caption holding both lines.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL4/CATL4.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton6.Text = ""
                    Else
                        Me.RadioButton6.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton6.Text = ""
                End Try
                ' CATL5 fills RadioButton7. A 404 or 500 from the server makes GetResponse throw,
                ' so a missing file blanks this caption through the Catch below, never through the
                ' empty-body branch.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL5/CATL5.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton7.Text = ""
                    Else
                        Me.RadioButton7.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton7.Text = ""
                End Try
                ' CATL6 fills RadioButton8. No loop or table drives these blocks; each names its
                ' own address and button, so a new category needs both a new radio button and a
                ' new block of this shape.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL6/CATL6.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton8.Text = ""
                    Else
                        Me.RadioButton8.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton8.Text = ""
                End Try
                ' CATL7 fills RadioButton9. Only Text is assigned; Checked is never touched, so
                ' whichever button was selected before the captions load stays selected.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL7/CATL7.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton9.Text = ""
                    Else
                        Me.RadioButton9.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton9.Text = ""
                End Try
                ' CATL8 fills RadioButton10. Since the target button is written into each block,
                ' reordering blocks changes only the download order, not which caption each file
                ' lands in.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL8/CATL8.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton10.Text = ""
                    Else
                        Me.RadioButton10.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton10.Text = ""
                End Try
                ' CATL9 fills RadioButton11 (9 + 2). Request, Response, Reader and nextline are
                ' fresh locals in every Try, so a value left from the CATL8 block cannot reach
                ' this caption.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL9/CATL9.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton11.Text = ""
                    Else
                        Me.RadioButton11.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton11.Text = ""
                End Try
                ' CATL10 fills RadioButton12 (10 + 2). The first two-digit index: the address uses
                ' the plain number with no zero padding.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton12.Text = ""
                    Else
                        Me.RadioButton12.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton12.Text = ""
                End Try
                ' CATL11 fills RadioButton13. If the server accepts the connection but stalls,
                ' GetResponse waits out the default timeout, and the form stays unresponsive for
                ' that long because the handler has not returned.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATL11.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton13.Text = ""
                    Else
                        Me.RadioButton13.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton13.Text = ""
                End Try
                ' CATL12 fills RadioButton14 (12 + 2). Response is assigned before the Using line,
                ' so Using always wraps a live response; if GetResponse throws, Using is never
                ' reached.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATL12.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton14.Text = ""
                    Else
                        Me.RadioButton14.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton14.Text = ""
                End Try
                ' CATL13 fills RadioButton15. A body of one space is not empty under the test
                ' below, so the button gets that space as its caption instead of the blank used
                ' for failures.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATL13.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton15.Text = ""
                    Else
                        Me.RadioButton15.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton15.Text = ""
                End Try
                ' CATL14 fills RadioButton16. The Catch takes any exception type, not just
                ' WebException, so a decoding or I/O error while reading also leaves this caption
                ' blank.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL14/CATL14.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton16.Text = ""
                    Else
                        Me.RadioButton16.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton16.Text = ""
                End Try
                ' CATL15 fills RadioButton17 (15 + 2). The empty-body branch and the Catch both
                ' write an empty caption, so which of the two happened cannot be told from the
                ' form afterwards.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATL15.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton17.Text = ""
                    Else
                        Me.RadioButton17.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton17.Text = ""
                End Try
                ' CATL16 fills RadioButton18. The availability check is made once for the whole
                ' section; a connection lost midway is not rechecked, and each remaining block
                ' then fails on its own and blanks its caption.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL16/CATL16.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton18.Text = ""
                    Else
                        Me.RadioButton18.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton18.Text = ""
                End Try
                ' CATL17 fills RadioButton19. DirectCast rather than TryCast means an unexpected
                ' request type raises InvalidCastException, which this block's Catch absorbs like
                ' any network error.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL17/CATL17.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton19.Text = ""
                    Else
                        Me.RadioButton19.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton19.Text = ""
                End Try
                ' CATL18 fills RadioButton20, the last of the CATL group (18 + 2 = 20);
                ' RadioButton21 onward belongs to the CAT group that follows.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL18/CATL18.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton20.Text = ""
                    Else
                        Me.RadioButton20.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton20.Text = ""
                End Try
                ' CAT group begins: CAT1 through CAT10 fill RadioButton21 through RadioButton30,
                ' so CATn goes to RadioButton(n + 20); here 1 + 20 = 21. The folder name has no
                ' letter after CAT, unlike the CATL and CATB groups.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT1/CAT1.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton21.Text = ""
                    Else
                        Me.RadioButton21.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton21.Text = ""
                End Try
                ' CAT2 fills RadioButton22 (2 + 20). Like every category block it runs only if the
                ' second availability check passed; with no network the captions are not blanked
                ' and keep their earlier text.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton22.Text = ""
                    Else
                        Me.RadioButton22.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton22.Text = ""
                End Try
                ' CAT3 fills RadioButton23. The body is used as one string with no parsing, so a
                ' file holding a title plus extra data would show all of it on the button.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton23.Text = ""
                    Else
                        Me.RadioButton23.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton23.Text = ""
                End Try
                ' CAT4 fills RadioButton24 (4 + 20). Closing the reader also closes the response
                ' stream it wraps, so the following Response.Close and the end of Using act on a
                ' stream that is already closed.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT4/CAT4.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton24.Text = ""
                    Else
                        Me.RadioButton24.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton24.Text = ""
                End Try
                ' CAT5 fills RadioButton25. Each block builds its own request, response and
                ' reader; no object passes from one block to the next, so blocks can be removed
                ' independently.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT5/CAT5.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton25.Text = ""
                    Else
                        Me.RadioButton25.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton25.Text = ""
                End Try
                ' CAT6 fills RadioButton26 (6 + 20). Emptying this file on the server blanks the
                ' caption without removing the button, since only Text is changed.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton26.Text = ""
                    Else
                        Me.RadioButton26.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton26.Text = ""
                End Try
                ' CAT7 fills RadioButton27. No Trim is applied, so a caption that looks empty can
                ' still hold spaces or a line break and then does not compare equal to an empty
                ' string.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton27.Text = ""
                    Else
                        Me.RadioButton27.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton27.Text = ""
                End Try
                ' CAT8 fills RadioButton28 (8 + 20). The status code is never read directly;
                ' success is assumed whenever GetResponse returns, and failure codes are left to
                ' the exception it throws.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton28.Text = ""
                    Else
                        Me.RadioButton28.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton28.Text = ""
                End Try
                ' CAT9 fills RadioButton29. Whatever body arrives with a success status, an HTML
                ' page included, becomes the caption word for word.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT9/CAT9.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton29.Text = ""
                    Else
                        Me.RadioButton29.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton29.Text = ""
                End Try
                ' CAT10 fills RadioButton30, closing the CAT group (10 + 20 = 30); the next block
                ' starts the CATB group at RadioButton31.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CAT10/CAT10.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton30.Text = ""
                    Else
                        Me.RadioButton30.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton30.Text = ""
                End Try
                ' CATB group begins: CATB1 through CATB30 fill RadioButton31 through
                ' RadioButton60, so CATBn goes to RadioButton(n + 30); here 1 + 30 = 31. With
                ' thirty entries it is the largest group.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB1/CATB1.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton31.Text = ""
                    Else
                        Me.RadioButton31.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton31.Text = ""
                End Try
                ' CATB2 fills RadioButton32 (2 + 30). By this point the thirty-one earlier
                ' requests in this section, MIX, CatNews, the CATL and CAT groups and CATB1, have
                ' each completed or failed.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB2/CATB2.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton32.Text = ""
                    Else
                        Me.RadioButton32.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton32.Text = ""
                End Try
                ' CATB3 fills RadioButton33. A failure here does not stop CATB4 or later blocks,
                ' because the exception is consumed inside this Try and control carries on with
                ' the next statement.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton33.Text = ""
                    Else
                        Me.RadioButton33.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton33.Text = ""
                End Try
                ' CATB4 fills RadioButton34 (4 + 30). The caption depends only on the body text
                ' and on whether the request succeeded; response headers such as the content type
                ' are not consulted.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB4/CATB4.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton34.Text = ""
                    Else
                        Me.RadioButton34.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton34.Text = ""
                End Try
                ' CATB5 fills RadioButton35 (5 + 30). The request uses the default method, GET,
                ' and sends no body or custom headers.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton35.Text = ""
                    Else
                        Me.RadioButton35.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton35.Text = ""
                End Try
                ' CATB6 fills RadioButton36. Caption length is not limited here; a long file
                ' yields a long caption, and how it fits depends on the button's own size
                ' settings.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB6/CATB6.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton36.Text = ""
                    Else
                        Me.RadioButton36.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton36.Text = ""
                End Try
                ' CATB7 fills RadioButton37 (7 + 30). The address is https, so certificate
                ' validation happens inside GetResponse; a validation failure surfaces as a
                ' WebException and blanks this caption.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB7/CATB7.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton37.Text = ""
                    Else
                        Me.RadioButton37.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton37.Text = ""
                End Try
                ' CATB8 fills RadioButton38. nextline is assigned inside Using and read after it,
                ' so the If below runs only when ReadToEnd completed; any earlier throw skips
                ' straight to the Catch.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB8/CATB8.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton38.Text = ""
                    Else
                        Me.RadioButton38.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton38.Text = ""
                End Try
                ' CATB9 fills RadioButton39 (9 + 30). HttpWebRequest follows redirects by default,
                ' so a moved file still fills the caption when the final address returns success.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB9/CATB9.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton39.Text = ""
                    Else
                        Me.RadioButton39.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton39.Text = ""
                End Try
                ' CATB10 fills RadioButton40. File and button numbers stay 30 apart through this
                ' group, so CATB10 pairs with 40 and CATB20 with 50.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB10/CATB10.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton40.Text = ""
                    Else
                        Me.RadioButton40.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton40.Text = ""
                End Try
                ' CATB11 fills RadioButton41 (11 + 30). No proxy is set on the request, so the
                ' system's default proxy settings apply.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton41.Text = ""
                    Else
                        Me.RadioButton41.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton41.Text = ""
                End Try
                ' CATB12 fills RadioButton42. Text is written directly from this thread, which
                ' inside Load is the form's own UI thread, so no Invoke is needed.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton42.Text = ""
                    Else
                        Me.RadioButton42.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton42.Text = ""
                End Try
                ' CATB13 fills RadioButton43 (13 + 30). A byte-order mark at the start of the file
                ' is consumed by StreamReader and does not appear in the caption.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton43.Text = ""
                    Else
                        Me.RadioButton43.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton43.Text = ""
                End Try
                ' CATB14 fills RadioButton44. An IOException thrown by ReadToEnd partway through
                ' the body lands in the Catch, which blanks the caption.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB14/CATB14.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton44.Text = ""
                    Else
                        Me.RadioButton44.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton44.Text = ""
                End Try
                ' CATB15 fills RadioButton45 (15 + 30), the midpoint of the CATB group.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton45.Text = ""
                    Else
                        Me.RadioButton45.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton45.Text = ""
                End Try
                ' CATB16 fills RadioButton46. Assigning Text replaces the whole caption, so
                ' running this code again refreshes titles rather than adding to them.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton46.Text = ""
                    Else
                        Me.RadioButton46.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton46.Text = ""
                End Try
                ' CATB17 fills RadioButton47 (17 + 30). While the button's UseMnemonic is True,
                ' its default, an ampersand in the file text is read as a mnemonic prefix rather
                ' than shown as written.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB17/CATB17.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton47.Text = ""
                    Else
                        Me.RadioButton47.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton47.Text = ""
                End Try
                ' CATB18 fills RadioButton48. The request carries no credentials, so a file that
                ' requires authentication returns an error status and ends in the Catch.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB18/CATB18.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton48.Text = ""
                    Else
                        Me.RadioButton48.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton48.Text = ""
                End Try
                ' CATB19 fills RadioButton49 (19 + 30). Each block costs one full network round
                ' trip; at 50 ms apiece the sixty category requests alone take about three
                ' seconds, during which the form cannot respond.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB19/CATB19.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton49.Text = ""
                    Else
                        Me.RadioButton49.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton49.Text = ""
                End Try
                ' CATB20 fills RadioButton50 (20 + 30). The lowercased string exists only for the
                ' test and is discarded once the If picks its branch.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton50.Text = ""
                    Else
                        Me.RadioButton50.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton50.Text = ""
                End Try
                ' CATB21 fills RadioButton51. The file is fetched anew on each load and no copy is
                ' kept, so a load with the server unreachable shows a blank caption rather than
                ' the last known title.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB21/CATB21.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton51.Text = ""
                    Else
                        Me.RadioButton51.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton51.Text = ""
                End Try
                ' CATB22 fills RadioButton52 (22 + 30). Fifty-one requests have already gone out
                ' under the single availability check made before MIX.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB22/CATB22.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton52.Text = ""
                    Else
                        Me.RadioButton52.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton52.Text = ""
                End Try
                ' CATB23 fills RadioButton53. Visibility and Enabled are left alone, so a blank
                ' caption still leaves a selectable button in place.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton53.Text = ""
                    Else
                        Me.RadioButton53.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton53.Text = ""
                End Try
                ' CATB24 fills RadioButton54 (24 + 30). A success status with a zero-length body
                ' takes the If's first branch rather than the Catch.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB24/CATB24.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton54.Text = ""
                    Else
                        Me.RadioButton54.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton54.Text = ""
                End Try
                ' CATB25 fills RadioButton55 (25 + 30). Five CATB blocks follow, ending at
                ' RadioButton60.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB25/CATB25.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton55.Text = ""
                    Else
                        Me.RadioButton55.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton55.Text = ""
                End Try
                ' CATB26 fills RadioButton56. This block is independent of its neighbours; without
                ' it RadioButton56 would simply keep the text it had before the load.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton56.Text = ""
                    Else
                        Me.RadioButton56.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton56.Text = ""
                End Try
                ' CATB27 fills RadioButton57 (27 + 30). Accented and other non-ASCII titles
                ' display as written when the file is UTF-8, the reader's default decoding.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB27/CATB27.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton57.Text = ""
                    Else
                        Me.RadioButton57.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton57.Text = ""
                End Try
                ' CATB28 fills RadioButton58 (28 + 30). A DNS failure, a refused connection and a
                ' timeout all raise WebException and end here the same way.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton58.Text = ""
                    Else
                        Me.RadioButton58.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton58.Text = ""
                End Try
                ' CATB29 fills RadioButton59, the second-to-last caption (29 + 30).
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB29/CATB29.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton59.Text = ""
                    Else
                        Me.RadioButton59.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton59.Text = ""
                End Try
                ' CATB30 fills RadioButton60 (30 + 30), the last category request; after it
                ' control leaves the network section and reaches the navigation below.
                Try
                    Dim Request As System.Net.HttpWebRequest
                    Dim Response As System.Net.HttpWebResponse = Nothing
                    Dim Reader As StreamReader
                    Request = DirectCast(WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATB30/CATB30.txt"), HttpWebRequest)
                    Dim nextline As String
                    Response = DirectCast(Request.GetResponse(), HttpWebResponse)
                    Using Response
                        Reader = New StreamReader(Response.GetResponseStream)
                        nextline = Reader.ReadToEnd()
                        Reader.Close()
                        Response.Close()
                    End Using
                    If nextline.ToLower = "" Then
                        Me.RadioButton60.Text = ""
                    Else
                        Me.RadioButton60.Text = nextline
                    End If
                Catch ex As Exception
                    Me.RadioButton60.Text = ""
                End Try
            End If

            ' Runs after both network sections even when both were skipped, so with no network it
            ' navigates to whatever LinkWeek already held, lowercased. Text set by the week-link
            ' block is already lowercase, so ToLower changes only values that came from elsewhere,
            ' and a trailing newline from the file is passed along as is. An exception here falls
            ' to the outer empty Catch.
            Me.WebBrowser1.Navigate(CreatePic14.LinkWeek.Text.ToLower)
        Catch
            'Error
        End Try
    End Sub

End Class

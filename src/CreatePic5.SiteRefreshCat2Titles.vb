' Refreshes the captions of sixty radio buttons on the form from plain-text files downloaded over
' HTTPS when the SiteRefreshCat2 button is clicked. One handler first checks that a network
' interface is up. It then runs sixty independent download blocks in a fixed order, and each block
' writes the whole body of one file into the Text of one radio button. Every block has its own
' Try, so a failed request blanks only its own button and the later blocks still run. A bilingual
' confirmation box follows the last block; with no network the handler changes nothing and shows
' nothing.
Option Compare Text
Imports System
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Net 
Imports System.Net.NetworkInformation

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for SiteRefreshCat2. All sixty requests run one after another on the thread
    ''' that raised the click, so the form waits until every request has returned or failed before
    ''' the confirmation box appears. The blocks share no state: each has its own request, reader
    ''' and text variable, and writes to exactly one radio button, so their order affects only how
    ''' long earlier buttons wait, not what any button shows.
    ''' </summary>
    Private Sub SiteRefreshCat2_Click_1(sender As Object, e As EventArgs) Handles SiteRefreshCat2.Click
        ' The outer Catch and Finally are empty, so an exception that escapes the per-download
        ' handlers, such as one from the availability check or the message box, ends the click
        ' silently instead of reaching the user.
        Try
            ' GetIsNetworkAvailable is true when any interface other than loopback or tunnel is
            ' up. It does not prove the download host can be reached, which is why each request
            ' still has its own Catch. When it is false the whole body is skipped: every button
            ' keeps its previous text and no message is shown.
            If (NetworkInterface.GetIsNetworkAvailable()) Then

                ' First block: the MIX category file fills RadioButton1. The pattern here is
                ' repeated for every button below, so a change to how text is fetched or cleaned
                ' must be copied into all sixty blocks.
                Try
                    ' WebRequest.Create returns a WebRequest, and the assignment to HttpWebRequest
                    ' is an implicit narrowing that works because an https address yields an HTTP
                    ' request object. No method, headers or timeout are set, so it is a plain GET
                    ' with the library's default timeout.
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/MIX/MIX.txt")
                    ' Declared inside the Try, so each block has its own newstext and request, and
                    ' the same names can be reused in every block without clashing.
                    Dim newstext As String
                    ' GetResponse throws a WebException for error statuses such as 404, and for
                    ' name-resolution or timeout failures, which jumps straight to the Catch
                    ' before the button is touched. Using disposes the response even if reading
                    ' fails partway.
                    Using response As HttpWebResponse = request.GetResponse()
                        ' StreamReader with no encoding argument reads UTF-8 and honours a
                        ' byte-order mark, so a served file in another encoding without a mark may
                        ' show accented characters wrongly on the button.
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        ' ReadToEnd returns the whole body as one string, including any line
                        ' breaks. A multi-line file therefore puts line breaks into the button
                        ' caption. An empty body gives an empty string, not Nothing.
                        newstext = sr.ReadToEnd()
                        ' Closing the reader also closes the response stream it wraps. The later
                        ' Close and the Dispose at End Using act on objects that are already
                        ' closed, and repeating those calls has no further effect.
                        sr.Close()
                        response.Close()
                    End Using


                    ' ToLower does not change length, so this test is true only for an empty body;
                    ' Option Compare Text makes the comparison case-insensitive in any case.
                    ' Either branch leaves the Text equal to the downloaded string: an empty file
                    ' gives "", and a file holding "News" gives "News".
                    If newstext.ToLower = "" Then
                        RadioButton1.Text = ""
                    Else RadioButton1.Text = newstext
                    End If
                Catch ex As Exception
                    ' Any failure blanks the button instead of keeping its old caption, so a
                    ' failed fetch shows up as an empty option. The handler gives no other sign of
                    ' which request failed.
                    RadioButton1.Text = ""
                End Try


                Try
                    ' The only block that reads from a folder outside the categories tree. Its
                    ' text fills RadioButton2, so RadioButton1 and RadioButton2 are filled
                    ' differently from the three numbered series that follow.
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/NewsPelnelia/CatNews.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton2.Text = ""
                    Else RadioButton2.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton2.Text = ""
                End Try
                '///////////////////////////////CATL///////////////////////////////////////////////////////////
                Try
                    ' The CATL series starts here. File CATLn fills RadioButton(n+2) for n from 1
                    ' to 18, so CATL1 goes to RadioButton3 and CATL18 to RadioButton20. Adding a
                    ' CATL file means copying a block and keeping that offset of two.
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL1/CATL1.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton3.Text = ""
                    Else RadioButton3.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton3.Text = ""
                End Try
                ' CATL2 fills RadioButton4 (2+2). If this request fails, RadioButton3 has already
                ' been updated and stays so; only RadioButton4 is blanked.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL2/CATL2.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton4.Text = ""
                    Else RadioButton4.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton4.Text = ""
                End Try
                ' CATL3 fills RadioButton5 (3+2). Each request is built fresh, so no connection
                ' settings carry over from the previous block.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL3/CATL3.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton5.Text = ""
                    Else RadioButton5.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton5.Text = ""
                End Try

                ' CATL4 fills RadioButton6 (4+2). A slow reply here delays every later button,
                ' because the blocks run strictly in sequence.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL4/CATL4.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton6.Text = ""
                    Else RadioButton6.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton6.Text = ""
                End Try
                ' CATL5 fills RadioButton7 (5+2). An error status from the server throws in
                ' GetResponse, which blanks RadioButton7 without stopping the run.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL5/CATL5.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton7.Text = ""
                    Else RadioButton7.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton7.Text = ""
                End Try


                ' CATL6 fills RadioButton8 (6+2). The downloaded text is used as is, with no
                ' trimming, so trailing spaces or a final line break in the file show up in the
                ' caption.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL6/CATL6.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton8.Text = ""
                    Else RadioButton8.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton8.Text = ""
                End Try

                ' CATL7 fills RadioButton9 (7+2). Only the file name and the target button differ
                ' from the block above.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL7/CATL7.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton9.Text = ""
                    Else RadioButton9.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton9.Text = ""
                End Try
                ' CATL8 fills RadioButton10 (8+2). From here the button numbers have two digits,
                ' but the offset of two still holds.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL8/CATL8.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton10.Text = ""
                    Else RadioButton10.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton10.Text = ""
                End Try

                ' CATL9 fills RadioButton11 (9+2). A file that is present but empty leaves
                ' RadioButton11 blank, the same visible result as a failed request.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL9/CATL9.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton11.Text = ""
                    Else RadioButton11.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton11.Text = ""
                End Try

                ' CATL10 fills RadioButton12 (10+2). The full path includes the CATL10 folder, so
                ' this request is distinct from CATL1 even though the names share a prefix.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL10/CATL10.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton12.Text = ""
                    Else RadioButton12.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton12.Text = ""
                End Try


                ' CATL11 fills RadioButton13 (11+2). Nothing is cached between clicks: every click
                ' downloads all sixty files again.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL11/CATL11.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton13.Text = ""
                    Else RadioButton13.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton13.Text = ""
                End Try

                ' CATL12 fills RadioButton14 (12+2). Renaming the file or its folder on the server
                ' makes this block fall into its Catch, which blanks RadioButton14.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL12/CATL12.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton14.Text = ""
                    Else RadioButton14.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton14.Text = ""
                End Try

                ' CATL13 fills RadioButton15 (13+2). Only the caption is written; the checked
                ' state of the button is never read or changed here.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL13/CATL13.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton15.Text = ""
                    Else RadioButton15.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton15.Text = ""
                End Try
                ' CATL14 fills RadioButton16 (14+2). The reader and the response are both closed
                ' before the text is assigned, so the button is set only after the body has been
                ' read in full.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL14/CATL14.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton16.Text = ""
                    Else RadioButton16.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton16.Text = ""
                End Try

                ' CATL15 fills RadioButton17 (15+2). Each block is self-contained, so removing one
                ' does not break its neighbours; it only leaves that button's caption untouched.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL15/CATL15.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton17.Text = ""
                    Else RadioButton17.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton17.Text = ""
                End Try
                ' CATL16 fills RadioButton18 (16+2). A timeout here still lets the remaining
                ' blocks run once the wait ends.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL16/CATL16.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton18.Text = ""
                    Else RadioButton18.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton18.Text = ""
                End Try

                ' CATL17 fills RadioButton19 (17+2). The same GET, read and assign steps as every
                ' other block.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL17/CATL17.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton19.Text = ""
                    Else RadioButton19.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton19.Text = ""
                End Try

                ' CATL18 fills RadioButton20 (18+2) and is the last of the CATL series. The next
                ' block switches to a different offset.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATL18/CATL18.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton20.Text = ""
                    Else RadioButton20.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton20.Text = ""
                End Try

                ' The CAT series starts here. File CATn fills RadioButton(n+20) for n from 1 to
                ' 10, so CAT1 goes to RadioButton21 and CAT10 to RadioButton30.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT1/CAT1.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton21.Text = ""
                    Else RadioButton21.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton21.Text = ""
                End Try
                ' CAT2 fills RadioButton22 (2+20). A mistake in this offset would silently
                ' overwrite another series' button, because nothing checks which button a block
                ' writes.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT2/CAT2.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton22.Text = ""
                    Else RadioButton22.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton22.Text = ""
                End Try
                ' CAT3 fills RadioButton23 (3+20). Any failure leaves RadioButton23 blank and
                ' moves on to CAT4.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT3/CAT3.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton23.Text = ""
                    Else RadioButton23.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton23.Text = ""
                End Try

                ' CAT4 fills RadioButton24 (4+20). Because the Catch catches Exception, any error
                ' in this block is handled here, not only network errors.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT4/CAT4.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton24.Text = ""
                    Else RadioButton24.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton24.Text = ""
                End Try

                ' CAT5 fills RadioButton25 (5+20). The read is synchronous, so a large file holds
                ' up the form until it arrives in full.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT5/CAT5.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton25.Text = ""
                    Else RadioButton25.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton25.Text = ""
                End Try

                ' CAT6 fills RadioButton26 (6+20). The text is assigned directly to the control,
                ' which is possible because this code runs on the form's own thread.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT6/CAT6.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton26.Text = ""
                    Else RadioButton26.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton26.Text = ""
                End Try

                ' CAT7 fills RadioButton27 (7+20). Identical in shape to the CAT blocks around it;
                ' only the file and the button change.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT7/CAT7.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton27.Text = ""
                    Else RadioButton27.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton27.Text = ""
                End Try

                ' CAT8 fills RadioButton28 (8+20). Under Option Compare Text the empty-text test
                ' does not depend on letter case, so any non-empty file ends up on the button.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT8/CAT8.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton28.Text = ""
                    Else RadioButton28.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton28.Text = ""
                End Try

                ' CAT9 fills RadioButton29 (9+20). A failure here does not affect CAT10, which is
                ' fetched by its own request next.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT9/CAT9.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton29.Text = ""
                    Else RadioButton29.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton29.Text = ""
                End Try

                ' CAT10 fills RadioButton30 (10+20) and ends the CAT series. Its folder is CAT10,
                ' not CAT1, so the two requests stay separate.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CAT10/CAT10.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton30.Text = ""
                    Else RadioButton30.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton30.Text = ""
                End Try


                ' The CATB series starts here and is the longest. File CATBn fills
                ' RadioButton(n+30) for n from 1 to 30, so CATB1 goes to RadioButton31 and CATB30
                ' to RadioButton60.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB1/CATB1.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton31.Text = ""
                    Else RadioButton31.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton31.Text = ""
                End Try
                ' CATB2 fills RadioButton32 (2+30). Buttons 31 to 60 are filled only by this
                ' series, so their captions depend entirely on the CATB files.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB2/CATB2.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton32.Text = ""
                    Else RadioButton32.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton32.Text = ""
                End Try
                ' CATB3 fills RadioButton33 (3+30). Same fetch and blank-on-error handling as
                ' every earlier block.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB3/CATB3.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton33.Text = ""
                    Else RadioButton33.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton33.Text = ""
                End Try
                ' CATB4 fills RadioButton34 (4+30). If the network drops midway through the run,
                ' this and every later block fail on their own and blank their buttons, while the
                ' earlier buttons keep the text they just received.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB4/CATB4.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton34.Text = ""
                    Else RadioButton34.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton34.Text = ""
                End Try
                ' CATB5 fills RadioButton35 (5+30). No retry is made; one failed attempt blanks
                ' RadioButton35 until the next click.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB5/CATB5.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton35.Text = ""
                    Else RadioButton35.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton35.Text = ""
                End Try
                ' CATB6 fills RadioButton36 (6+30). The response is disposed at End Using whether
                ' or not the read succeeded.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB6/CATB6.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton36.Text = ""
                    Else RadioButton36.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton36.Text = ""
                End Try
                ' CATB7 fills RadioButton37 (7+30). The caption takes the file's exact text,
                ' including letter case.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB7/CATB7.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton37.Text = ""
                    Else RadioButton37.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton37.Text = ""
                End Try
                ' CATB8 fills RadioButton38 (8+30). The target button number is always the CATB
                ' number plus thirty, which is the quickest way to check a block here.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB8/CATB8.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton38.Text = ""
                    Else RadioButton38.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton38.Text = ""
                End Try

                ' CATB9 fills RadioButton39 (9+30). An empty file and a missing file both leave
                ' RadioButton39 blank.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB9/CATB9.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton39.Text = ""
                    Else RadioButton39.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton39.Text = ""
                End Try
                ' CATB10 fills RadioButton40 (10+30). The folder and the file name both carry the
                ' number, and the two must match on the server for the request to succeed.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB10/CATB10.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton40.Text = ""
                    Else RadioButton40.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton40.Text = ""
                End Try

                ' CATB11 fills RadioButton41 (11+30). The handler waits for this reply before
                ' starting CATB12.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB11/CATB11.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton41.Text = ""
                    Else RadioButton41.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton41.Text = ""
                End Try
                ' CATB12 fills RadioButton42 (12+30). The assignment happens only after the
                ' response is closed, so a read error never leaves a partial caption.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB12/CATB12.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton42.Text = ""
                    Else RadioButton42.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton42.Text = ""
                End Try

                ' CATB13 fills RadioButton43 (13+30). Same pattern; only the file and the button
                ' differ.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB13/CATB13.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton43.Text = ""
                    Else RadioButton43.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton43.Text = ""
                End Try

                ' CATB14 fills RadioButton44 (14+30). An error here is swallowed by this block's
                ' Catch and does not reach the outer Try.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB14/CATB14.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton44.Text = ""
                    Else RadioButton44.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton44.Text = ""
                End Try

                ' CATB15 fills RadioButton45 (15+30). This is the midpoint of the CATB series:
                ' fifteen blocks before it and fifteen after it.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB15/CATB15.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton45.Text = ""
                    Else RadioButton45.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton45.Text = ""
                End Try
                ' CATB16 fills RadioButton46 (16+30). Line breaks in the file are kept in
                ' RadioButton46's caption, as in every block.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB16/CATB16.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton46.Text = ""
                    Else RadioButton46.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton46.Text = ""
                End Try
                ' CATB17 fills RadioButton47 (17+30). Each request is independent, so a redirect
                ' or error on one file has no effect on the others.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB17/CATB17.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton47.Text = ""
                    Else RadioButton47.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton47.Text = ""
                End Try
                ' CATB18 fills RadioButton48 (18+30). Any failure blanks RadioButton48 and the run
                ' continues with CATB19.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB18/CATB18.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton48.Text = ""
                    Else RadioButton48.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton48.Text = ""
                End Try
                ' CATB19 fills RadioButton49 (19+30). Same GET with default settings as every
                ' other block.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB19/CATB19.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton49.Text = ""
                    Else RadioButton49.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton49.Text = ""
                End Try
                ' CATB20 fills RadioButton50 (20+30). The text variable here is separate from the
                ' one in the previous block, so a failure cannot leak the previous caption into
                ' this button.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB20/CATB20.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton50.Text = ""
                    Else RadioButton50.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton50.Text = ""
                End Try
                ' CATB21 fills RadioButton51 (21+30). The body is read in full before the button
                ' is set.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB21/CATB21.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton51.Text = ""
                    Else RadioButton51.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton51.Text = ""
                End Try
                ' CATB22 fills RadioButton52 (22+30). Blanked on any exception, as in all blocks.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB22/CATB22.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton52.Text = ""
                    Else RadioButton52.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton52.Text = ""
                End Try
                ' CATB23 fills RadioButton53 (23+30). The blocks run in ascending order, so the
                ' buttons are updated from 1 to 60.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB23/CATB23.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton53.Text = ""
                    Else RadioButton53.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton53.Text = ""
                End Try


                ' CATB24 fills RadioButton54 (24+30). Same handling as the blocks around it.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB24/CATB24.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton54.Text = ""
                    Else RadioButton54.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton54.Text = ""
                End Try
                ' CATB25 fills RadioButton55 (25+30). A file holding only whitespace is not
                ' treated as empty, so its spaces or line breaks become the caption.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB25/CATB25.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton55.Text = ""
                    Else RadioButton55.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton55.Text = ""
                End Try
                ' CATB26 fills RadioButton56 (26+30). Only an exact empty body takes the first
                ' branch.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB26/CATB26.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton56.Text = ""
                    Else RadioButton56.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton56.Text = ""
                End Try

                ' CATB27 fills RadioButton57 (27+30). Each response is disposed before the next
                ' request is made, so at most one response is open at a time.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB27/CATB27.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton57.Text = ""
                    Else RadioButton57.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton57.Text = ""
                End Try
                ' CATB28 fills RadioButton58 (28+30). A timeout here adds its full wait to the
                ' time before the confirmation box appears.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB28/CATB28.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton58.Text = ""
                    Else RadioButton58.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton58.Text = ""
                End Try
                ' CATB29 fills RadioButton59 (29+30). Same fetch, same blank on failure.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB29/CATB29.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton59.Text = ""
                    Else RadioButton59.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton59.Text = ""
                End Try
                ' CATB30 fills RadioButton60 (30+30) and is the last download. After it, all sixty
                ' buttons hold either fresh text or an empty caption.
                Try
                    Dim request As HttpWebRequest = WebRequest.Create("https://dl.dropboxusercontent.com/u/00000000/PelneliaBrowse/CATEGORIES/CATB30/CATB30.txt")
                    Dim newstext As String
                    Using response As HttpWebResponse = request.GetResponse()
                        Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                        newstext = sr.ReadToEnd()
                        sr.Close()
                        response.Close()
                    End Using


                    If newstext.ToLower = "" Then
                        RadioButton60.Text = ""
                    Else RadioButton60.Text = newstext
                    End If
                Catch ex As Exception
                    RadioButton60.Text = ""
                End Try

                ' Shown after the last block no matter how many downloads failed, so the message
                ' appears even if every button was blanked. vbCr separates the English line from
                ' the Spanish one, and the information style sets the icon.
                MsgBox("Links were Updated." + vbCr + "Los Enlaces fueron Actualizados.", MsgBoxStyle.Information, "Pelnelia")

            End If


        Catch ex As Exception
        Finally
        End Try
    End Sub

End Class

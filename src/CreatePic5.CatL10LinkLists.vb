' Downloads twenty plain-text link lists over HTTPS, one after another, and loads each list's
' lines into its own list control on the PlayerControl form. It then writes each control's item
' count into a matching label. Each download sits in its own Try block, so a failed request adds
' one fixed fallback entry to that control and the method moves on to the next list instead of
' stopping. The requests block the calling thread until each response has been read. Nothing
' clears the controls first, so calling the method again appends to what they already hold. Option
' Compare Text on this line makes the blank-line test below a text comparison.
Option Compare Text
Imports System.IO
Imports System.Data.OleDb
Imports System.IO.Path
Imports WMPLib
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    
''' <summary>
''' Fills PlayerControl.SenderListBox from the first list, then SenderGroupBoxA through
''' SenderGroupBoxs from nineteen lettered lists, in that order. It then refreshes the twenty
''' PlayerControl count labels and one label on Scan. With skipBlankLines False, every line is added
''' as trimmed, so a line of only spaces becomes an empty item. With True, those lines are dropped.
''' Example: a list of five lines, two of them blank, adds three items when True and five when
''' False.
''' </summary>
Public Sub ReturnTextFromURLCATL10(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' First download: the main list goes into SenderListBox. Its count ends up in
        ' PiclistboxLbQty1 at the end of the method. This block's fallback entry differs from the
        ' one used by all the lettered blocks.
        Try
            ' The https scheme makes WebRequest.Create return an HTTP request. No timeout, headers
            ' or credentials are set, so the request class defaults apply to this and every later
            ' request.
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATL10/CATLINKS10.txt")
            ' GetResponse blocks until the server answers. It throws a WebException for a failed
            ' connection and for an error status such as 404, which sends control straight to the
            ' Catch. The returned WebResponse is narrowed to HttpWebResponse by this assignment.
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    ' With no encoding argument, StreamReader reads UTF-8 by default and switches
                    ' if the body starts with a byte order mark. The three nested Using blocks
                    ' dispose the reader, stream and response in reverse order, even when an
                    ' exception leaves early, before the Catch runs.
                    Using WebStreamReader As New StreamReader(WebStream)
                        ' EndOfStream is True only at the end of the stream. While it is False,
                        ' ReadLine has a line to return and never gives Nothing, so the Trim call
                        ' after it cannot fail on a missing line.
                        While Not WebStreamReader.EndOfStream
                            ' Trim strips leading and trailing white space. A line of spaces or
                            ' tabs therefore counts as blank in the test below, and stored items
                            ' carry no surrounding spaces.
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                ' Only lines that are empty after Trim fail this test. Every other
                                ' line, including one of a single character, is kept.
                                If Line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any exception lands here and adds this single fallback entry. That includes failures
            ' in the request, the response cast, or reading. Lines added before a mid-stream
            ' failure stay in the box. Example: a list that breaks after two lines leaves three
            ' items, the two lines followed by the fallback.
            PlayerControl.SenderListBox.Items.Add("food.com")
            
        End Try
        ' Each following block repeats the pattern for one lettered list. The letter in the file
        ' name is one step past the control it fills. The b list goes to SenderGroupBoxA, c to
        ' SenderGroupBoxb, and so on up to the t list into SenderGroupBoxs.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10bLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxA.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Every lettered block appends this same fallback entry on failure. It is added even
            ' when some lines were already read, so the fallback can sit after real entries.
            PlayerControl.SenderGroupBoxA.Items.Add("homepage.example")

        End Try
        ' The c list goes into SenderGroupBoxb. A failure in the block above does not stop this
        ' one, because each Try catches only its own exceptions.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10cLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxb.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("homepage.example")

        End Try
        ' The d list goes into SenderGroupBoxc. Items are appended to whatever the box already
        ' holds. A second call to this method therefore adds a second copy of every line unless
        ' something else empties the box in between.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10dLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxc.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("homepage.example")

        End Try
        ' The e list goes into SenderGroupBoxd. Every request runs in turn on the calling thread.
        ' The total wait is the sum of all twenty downloads, and a single unreachable server can
        ' hold the method until its request gives up.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10eLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxd.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("homepage.example")

        End Try
        ' The f list goes into SenderGroupBoxE. Visual Basic identifiers ignore case, so the mixed
        ' upper and lower case letters in these control names make no difference to which control
        ' is reached.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10fLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxE.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("homepage.example")

        End Try
        ' The g list goes into SenderGroupBoxF. With skipBlankLines True, a list made only of
        ' blank lines adds nothing here. On a first call, this box's label then reads 0.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10gLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxF.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("homepage.example")

        End Try
        ' The h list goes into SenderGroupBoxG. An empty response body makes EndOfStream True at
        ' once, so nothing is added. No fallback entry appears either, because no exception is
        ' raised.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10hLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxG.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("homepage.example")

        End Try
        ' The i list goes into SenderGroupBoxH, keeping the same one-letter offset between list
        ' and control.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10iLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxH.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("homepage.example")

        End Try
        ' The j list goes into SenderGroupBoxi. Nothing here checks for duplicate lines, so a line
        ' that appears twice in the list becomes two items, in file order.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10jLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxi.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("homepage.example")

        End Try
        ' The k list goes into SenderGroupBoxj.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10kLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxj.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("homepage.example")

        End Try


        ' The l list goes into SenderGroupBoxk. From here the pattern continues unchanged through
        ' the t list.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10lLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxk.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("homepage.example")

        End Try
        ' The m list goes into SenderGroupBoxl.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10mLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxl.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("homepage.example")

        End Try
        ' The n list goes into SenderGroupBoxm.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10nLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxm.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("homepage.example")

        End Try
        ' The o list goes into SenderGroupBoxn.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10oLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxn.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("homepage.example")

        End Try
        ' The p list goes into SenderGroupBoxo.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10pLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxo.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("homepage.example")

        End Try
        ' The q list goes into SenderGroupBoxp.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10qLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxp.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("homepage.example")

        End Try
        ' The r list goes into SenderGroupBoxq.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10rLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxq.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("homepage.example")

        End Try
        ' The s list goes into SenderGroupBoxr.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10sLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxr.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("homepage.example")

        End Try
        ' The t list goes into SenderGroupBoxs, the last download. Its count is the last label
        ' written below.
        Try
            Dim WebRequest As WebRequest = WebRequest.Create("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATL10tLINKS.txt")
            Using webResponse As HttpWebResponse = WebRequest.GetResponse()
                Using WebStream As Stream = webResponse.GetResponseStream()
                    Using WebStreamReader As New StreamReader(WebStream)
                        While Not WebStreamReader.EndOfStream
                            Dim Line As String = WebStreamReader.ReadLine.Trim()
                            If skipBlankLines Then
                                If Line <> "" Then
                                    PlayerControl.SenderGroupBoxs.Items.Add(Line)
                                End If
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(Line)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("homepage.example")

        End Try
        ' Counts are written only after every download has finished or failed, so the labels show
        ' the totals left by this call. Each Integer count is converted to text on assignment.
        ' This label reads Scan.TransferGroupBox, which this method never fills, so it reports
        ' whatever that box already holds.
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' SenderListBox, filled from the main list, feeds PiclistboxLbQty1. The lettered labels
        ' below follow the control letters, not the letters in the list file names.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Example: if SenderGroupBoxA was empty and the b list had four non-blank lines, this
        ' label shows 4. If that request failed instead, the label shows 1 for the fallback entry.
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
        ' This is the last of the twenty PlayerControl labels, paired with the box filled from the
        ' t list.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub
    End Class

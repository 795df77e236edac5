' Fills twenty list boxes on the PlayerControl form from text fetched over the network, writes a
' byte array to disk, and mirrors the category chosen on CreatePic5 into the NowPlayingCat label.
' ReturnTextFromURL through ReturnTextFromURL20 are thin wrappers that pick one list box and its
' count label, then hand the URL to ReturnTextToList, which does the reading, filtering and
' counting. The lists live on other forms' default instances, so they persist between calls, and
' each call adds to whatever a list already holds. Every method runs on the caller's thread and
' catches its own exceptions, so callers never see a failure.
Partial Class Scan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so methods can bind to its events with a Handles clause; it stays
    ''' Nothing until a Timer is assigned, and Handles-bound events fire only for the instance
    ''' assigned.
    ''' </summary>
    Public WithEvents Timer5 As Timer

    ''' <summary>
    ''' The file argument arrives as Object and must actually be a Byte array at run time; the write
    ''' happens only if the cast succeeds.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' Any exception, from the cast or from the file system, is caught and discarded, so the
        ' caller gets no sign that nothing was saved.
        Try
            Dim bytes As Byte() = CType(file, Byte())
            ' Passing False for append replaces an existing file's whole contents rather than
            ' adding to the end.
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, False)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ReturnTextFromURL to ReturnTextFromURL20 each read one link file into one of the twenty link
    ''' lists of PlayerControl, file N into list N, and show that list's count. Lines are trimmed and
    ''' appended; with skipBlankLines, empty lines are left out. A failed download adds one fallback
    ''' entry instead.
    ''' </summary>
    Private Sub ReturnTextToList(ByVal url As String, ByVal skipBlankLines As Boolean, ByVal linkList As ListBox, ByVal linkQty As Label)
        ' A network error, a bad URL or a read error mid-stream all land in the Catch below.
        Try
            ' GetResponse is a blocking call, so the calling form stops responding until the
            ' response arrives or the request fails. The Using block disposes the reader, which
            ' also closes the response stream.
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While Not reader.EndOfStream
                    ' Trim strips leading and trailing whitespace, so a line holding only spaces
                    ' or tabs becomes "" and counts as blank for the test below.
                    Dim line = reader.ReadLine().Trim()
                    ' For the lines "a", "   " and "b", skipBlankLines True adds "a" and "b",
                    ' while False adds "a", "" and "b". Either way, kept lines are stored trimmed.
                    If line <> "" Or Not skipBlankLines Then linkList.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            ' Lines already added before an error stay in the list, so a download that breaks
            ' halfway leaves those lines followed by this one fallback entry.
            linkList.Items.Add("newslinks.example")
        End Try
        ' The list is never cleared, so the count covers earlier items too: a list holding 3
        ' entries that receives 5 new lines shows 8. The Integer is converted implicitly to the
        ' label's text.
        linkQty.Text = linkList.Items.Count
    End Sub

    ''' <summary>
    ''' skipBlankLines defaults to False, so empty lines are kept unless the caller asks otherwise.
    ''' Every wrapper below uses the same signature and default.
    ''' </summary>
    Public Sub ReturnTextFromURL(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderListBox, PlayerControl.PiclistboxLbQty1)
    End Sub

    Public Sub ReturnTextFromURL2(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' Despite their names, the SenderGroupBox controls are passed as the ListBox parameter, so
        ' each must be a ListBox for these calls to compile.
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxA, PlayerControl.PiclistboxLbQtyA)
    End Sub

    Public Sub ReturnTextFromURL3(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxb, PlayerControl.PiclistboxLbQtyb)
    End Sub

    Public Sub ReturnTextFromURL4(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxc, PlayerControl.PiclistboxLbQtyc)
    End Sub

    Public Sub ReturnTextFromURL5(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxd, PlayerControl.PiclistboxLbQtyd)
    End Sub

    Public Sub ReturnTextFromURL6(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxE, PlayerControl.PiclistboxLbQtye)
    End Sub

    Public Sub ReturnTextFromURL7(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxF, PlayerControl.PiclistboxLbQtyf)
    End Sub

    Public Sub ReturnTextFromURL8(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxG, PlayerControl.PiclistboxLbQtyg)
    End Sub

    Public Sub ReturnTextFromURL9(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxH, PlayerControl.PiclistboxLbQtyh)
    End Sub

    Public Sub ReturnTextFromURL10(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxi, PlayerControl.PiclistboxLbQtyi)
    End Sub

    Public Sub ReturnTextFromURL11(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxj, PlayerControl.PiclistboxLbQtyj)
    End Sub

    Public Sub ReturnTextFromURL12(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxk, PlayerControl.PiclistboxLbQtyk)
    End Sub

    Public Sub ReturnTextFromURL13(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxl, PlayerControl.PiclistboxLbQtyl)
    End Sub

    Public Sub ReturnTextFromURL14(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxm, PlayerControl.PiclistboxLbQtym)
    End Sub

    Public Sub ReturnTextFromURL15(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxn, PlayerControl.PiclistboxLbQtyn)
    End Sub

    Public Sub ReturnTextFromURL16(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxo, PlayerControl.PiclistboxLbQtyo)
    End Sub

    Public Sub ReturnTextFromURL17(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxp, PlayerControl.PiclistboxLbQtyp)
    End Sub

    Public Sub ReturnTextFromURL18(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxq, PlayerControl.PiclistboxLbQtyq)
    End Sub

    Public Sub ReturnTextFromURL19(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxr, PlayerControl.PiclistboxLbQtyr)
    End Sub

    Public Sub ReturnTextFromURL20(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        ' The twentieth list is the last one; there is no wrapper for a twenty-first.
        ReturnTextToList(url, skipBlankLines, PlayerControl.SenderGroupBoxs, PlayerControl.PiclistboxLbQtys)
    End Sub

    ''' <summary>
    ''' Shows in NowPlayingCat the category whose button is checked on CreatePic5.
    ''' </summary>
    Public Sub currentcategory()
        ' Reaching the radio buttons through CreatePic5 uses that form's default instance, and any
        ' exception while doing so is swallowed, leaving the label as it was.
        Try
            ' The sixty tests all run with no early exit, so if several buttons are checked, which
            ' can happen when they sit in different containers, the highest-numbered one wins.
            ' With RadioButton3 and RadioButton41 both checked, the label ends up with
            ' RadioButton41's text.
            If CreatePic5.RadioButton1.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton1.Text
            If CreatePic5.RadioButton2.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton2.Text
            If CreatePic5.RadioButton3.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton3.Text
            If CreatePic5.RadioButton4.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton4.Text
            If CreatePic5.RadioButton5.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton5.Text
            If CreatePic5.RadioButton6.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton6.Text
            If CreatePic5.RadioButton7.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton7.Text
            If CreatePic5.RadioButton8.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton8.Text
            If CreatePic5.RadioButton9.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton9.Text
            If CreatePic5.RadioButton10.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton10.Text
            If CreatePic5.RadioButton11.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton11.Text
            If CreatePic5.RadioButton12.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton12.Text
            If CreatePic5.RadioButton13.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton13.Text
            If CreatePic5.RadioButton14.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton14.Text
            If CreatePic5.RadioButton15.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton15.Text
            If CreatePic5.RadioButton16.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton16.Text
            If CreatePic5.RadioButton17.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton17.Text
            If CreatePic5.RadioButton18.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton18.Text
            If CreatePic5.RadioButton19.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton19.Text
            If CreatePic5.RadioButton20.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton20.Text
            If CreatePic5.RadioButton21.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton21.Text
            If CreatePic5.RadioButton22.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton22.Text
            If CreatePic5.RadioButton23.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton23.Text
            If CreatePic5.RadioButton24.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton24.Text
            If CreatePic5.RadioButton25.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton25.Text
            If CreatePic5.RadioButton26.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton26.Text
            If CreatePic5.RadioButton27.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton27.Text
            If CreatePic5.RadioButton28.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton28.Text
            If CreatePic5.RadioButton29.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton29.Text
            If CreatePic5.RadioButton30.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton30.Text
            If CreatePic5.RadioButton31.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton31.Text
            If CreatePic5.RadioButton32.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton32.Text
            If CreatePic5.RadioButton33.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton33.Text
            If CreatePic5.RadioButton34.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton34.Text
            If CreatePic5.RadioButton35.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton35.Text
            If CreatePic5.RadioButton36.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton36.Text
            If CreatePic5.RadioButton37.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton37.Text
            If CreatePic5.RadioButton38.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton38.Text
            If CreatePic5.RadioButton39.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton39.Text
            If CreatePic5.RadioButton40.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton40.Text
            If CreatePic5.RadioButton41.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton41.Text
            If CreatePic5.RadioButton42.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton42.Text
            If CreatePic5.RadioButton43.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton43.Text
            If CreatePic5.RadioButton44.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton44.Text
            If CreatePic5.RadioButton45.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton45.Text
            If CreatePic5.RadioButton46.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton46.Text
            If CreatePic5.RadioButton47.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton47.Text
            If CreatePic5.RadioButton48.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton48.Text
            If CreatePic5.RadioButton49.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton49.Text
            If CreatePic5.RadioButton50.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton50.Text
            If CreatePic5.RadioButton51.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton51.Text
            If CreatePic5.RadioButton52.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton52.Text
            If CreatePic5.RadioButton53.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton53.Text
            If CreatePic5.RadioButton54.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton54.Text
            If CreatePic5.RadioButton55.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton55.Text
            If CreatePic5.RadioButton56.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton56.Text
            If CreatePic5.RadioButton57.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton57.Text
            If CreatePic5.RadioButton58.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton58.Text
            If CreatePic5.RadioButton59.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton59.Text
            ' If no button is checked, none of the assignments run and NowPlayingCat keeps its
            ' previous text.
            If CreatePic5.RadioButton60.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton60.Text
        Catch ex As Exception
        End Try
    End Sub
End Class

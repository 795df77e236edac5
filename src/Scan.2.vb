Partial Class Scan
    Inherits System.Windows.Forms.Form

    Public WithEvents Timer5 As Timer

    ''' <summary>
    ''' Writes the given resource object's bytes to filepath.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' A failed cast or write ends the method quietly. The caller gets no exception or return
        ' value to tell success from failure.
        Try
            ' CType only accepts a value that is already a Byte array. Anything else, including
            ' Nothing as a source of bytes, throws before any file is touched.
            Dim bytes As Byte() = CType(file, Byte())
            ' The True argument appends rather than overwrites, so saving twice to the same path
            ' leaves the bytes in the file twice. For example, a 10-byte resource saved twice
            ' gives a 20-byte file. Delete the file first if a fresh copy is wanted.
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, True)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ReturnTextFromURL to ReturnTextFromURL20 each read one link file into one of the twenty link
    ''' lists of PlayerControl, file N into list N, and show that list's count. Lines are trimmed and
    ''' appended; with skipBlankLines, empty lines are left out. A failed download adds one fallback
    ''' entry instead.
    ''' </summary>
    Public Sub ReturnTextFromURL(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderListBox.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderListBox.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
    End Sub

    Public Sub ReturnTextFromURL2(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxA.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxA.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
    End Sub

    Public Sub ReturnTextFromURL3(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxb.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
    End Sub

    Public Sub ReturnTextFromURL4(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxc.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
    End Sub

    Public Sub ReturnTextFromURL5(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxd.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxd.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
    End Sub

    Public Sub ReturnTextFromURL6(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxE.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
    End Sub

    Public Sub ReturnTextFromURL7(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxF.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
    End Sub

    Public Sub ReturnTextFromURL8(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxG.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
    End Sub

    Public Sub ReturnTextFromURL9(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxH.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
    End Sub

    Public Sub ReturnTextFromURL10(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxi.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
    End Sub

    Public Sub ReturnTextFromURL11(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxj.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
    End Sub

    Public Sub ReturnTextFromURL12(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxk.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxk.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
    End Sub

    Public Sub ReturnTextFromURL13(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxl.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
    End Sub

    Public Sub ReturnTextFromURL14(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxm.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
    End Sub

    Public Sub ReturnTextFromURL15(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxn.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
    End Sub

    Public Sub ReturnTextFromURL16(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxo.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
    End Sub

    Public Sub ReturnTextFromURL17(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxp.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
    End Sub

    Public Sub ReturnTextFromURL18(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxq.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
    End Sub

    Public Sub ReturnTextFromURL19(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxr.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
    End Sub

    Public Sub ReturnTextFromURL20(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False)
        Try
            Using reader As New IO.StreamReader(System.Net.WebRequest.Create(url).GetResponse().GetResponseStream())
                Do While reader.Peek() >= 0
                    Dim line = reader.ReadLine().Trim()
                    If line <> "" Or Not skipBlankLines Then PlayerControl.SenderGroupBoxs.Items.Add(line)
                Loop
            End Using
        Catch ex As Exception
            PlayerControl.SenderGroupBoxs.Items.Add("newslinks.example")
        End Try
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub

    ''' <summary>
    ''' Shows in NowPlayingCat the category whose button is checked on CreatePic5.
    ''' </summary>
    Public Sub currentcategory()
        Try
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
            If CreatePic5.RadioButton60.Checked Then NowPlayingCat.Text = CreatePic5.RadioButton60.Text
        Catch ex As Exception
        End Try
    End Sub
End Class

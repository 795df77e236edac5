' Holds helper routines for the CreatePic5 form: panel colouring, writing a byte array to a file,
' a fade-out on close, and clearing or recounting list boxes that live on the Scan and
' PlayerControl forms. eraseLinks empties those lists and several text fields on other forms, then
' writes each list's new item count into its paired label. GroupControlQtys repeats only the count
' step, so callers can keep the labels in step after any list change. Every routine except
' GroupControlQtys ends in an empty Catch. When a step throws, the steps before it stay done and
' the ones after it are skipped without notice.
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the four panels to dim gray. pcolorsTrans sets the same four panels to yellow, so
    ''' calling the two in turn switches the panels between these two looks.
    ''' </summary>
    Private Sub pcolors()
        Try
            Panel1.BackColor = Color.DimGray
            Panel2.BackColor = Color.DimGray
            Panel3.BackColor = Color.DimGray
            Panel4.BackColor = Color.DimGray

        Catch ex As Exception

        End Try

    End Sub


    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.Yellow
            Panel2.BackColor = Color.Yellow
            Panel3.BackColor = Color.Yellow
            Panel4.BackColor = Color.Yellow

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The file argument must already be a Byte array. DirectCast throws for any other type, the
    ''' empty Catch absorbs the error, and nothing is written. The False argument makes
    ''' WriteAllBytes replace an existing file rather than append to it.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim bytes As Byte() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, False)
        Catch x As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Steps opacity down through 0.9, 0.8, and so on to 0.1: nine frames 50 ms apart, about 450 ms
    ''' in all, before the close goes ahead. The / operator gives a Double, so 90 / 100 is 0.9 and
    ''' not 0. Refresh forces a repaint on each frame because Sleep blocks the UI thread between
    ''' frames.
    ''' </summary>
    Private Sub CreatePic5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim counterOpacity As Integer = 90
            Do
                Me.Opacity = counterOpacity / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                counterOpacity = counterOpacity - 10
            Loop While counterOpacity >= 10
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the transfer list on Scan, and on PlayerControl the sender list and nineteen lettered
    ''' group lists, A through s.
    ''' </summary>
    Public Sub eraseLinks()
        Try
            Scan.TransferGroupBox.Items.Clear()
            PlayerControl.SenderListBox.Items.Clear()
            PlayerControl.SenderGroupBoxA.Items.Clear()
            PlayerControl.SenderGroupBoxb.Items.Clear()
            PlayerControl.SenderGroupBoxc.Items.Clear()
            PlayerControl.SenderGroupBoxd.Items.Clear()
            PlayerControl.SenderGroupBoxE.Items.Clear()
            PlayerControl.SenderGroupBoxF.Items.Clear()
            PlayerControl.SenderGroupBoxG.Items.Clear()
            PlayerControl.SenderGroupBoxH.Items.Clear()
            PlayerControl.SenderGroupBoxi.Items.Clear()
            PlayerControl.SenderGroupBoxj.Items.Clear()
            PlayerControl.SenderGroupBoxk.Items.Clear()
            PlayerControl.SenderGroupBoxl.Items.Clear()
            PlayerControl.SenderGroupBoxm.Items.Clear()
            PlayerControl.SenderGroupBoxn.Items.Clear()
            PlayerControl.SenderGroupBoxo.Items.Clear()
            PlayerControl.SenderGroupBoxp.Items.Clear()
            PlayerControl.SenderGroupBoxq.Items.Clear()
            PlayerControl.SenderGroupBoxr.Items.Clear()
            PlayerControl.SenderGroupBoxs.Items.Clear()
            ' The eight CreateText text boxes are cleared only when WebArt is unchecked. The empty
            ' Then branch leaves their text as it is while WebArt is checked.
            If PelneliaSelect.WebArt.Checked Then

            Else
                CreateText1.Text1.Text = ""
                CreateText2.Text1.Text = ""
                CreateText3.Text1.Text = ""
                CreateText4.Text1.Text = ""
                CreateText5.Text1.Text = ""
                CreateText6.Text1.Text = ""
                CreateText7.Text1.Text = ""
                CreateText8.Text1.Text = ""
            End If
            ' The search and page fields are cleared whatever WebArt's state is.
            CreatePic9.ToLookFor.Text = ""
            CurrentWebPageDisp.Text = ""
            CreatePic16.CurrentPage.Text = ""
            CreatePic16.LinkToLookFor.Text = ""
            ' Counts are read after the Clear calls above, so each label shows 0 unless a Clear
            ' failed. The Integer count is turned into text on assignment. Labels pair with lists
            ' by letter regardless of case, for example PiclistboxLbQtye with SenderGroupBoxE, and
            ' PiclistboxLbQty1 with SenderListBox.
            Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
            PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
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
            PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
        Catch x As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same count step as the end of eraseLinks but has no Try. An exception from any of
    ''' these controls therefore reaches the caller. Call it after adding or removing items: three
    ''' items in SenderGroupBoxA makes PiclistboxLbQtyA show "3".
    ''' </summary>
    Public Sub GroupControlQtys()
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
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
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count
    End Sub


End Class

' Drives a picture-only collage mode on the player form. crun3 gathers image paths from disk into
' TransitionList, which serves as a scratch list. It copies them into picture lists 9, 14, 15 and
' 16, writes their counts into the matching count labels and turns on the group 2 selectors.
' CollageAutomationII reads the count labels for lists 1 to 16 to decide which picture changers to
' check, then hides player, list and menu controls. Both routines swallow every exception, so a
' failure leaves the form partly updated with no message.
Option Compare Text
Imports AxWMPLib
Imports AxShockwaveFlashObjects
Imports WMPLib
Imports System.Drawing.Drawing2D
Imports System.Drawing.Drawing2D.GraphicsPath
Imports AxAcroPDFLib
Imports System.Media.SoundPlayer
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Threading.Thread
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Automated Collage Display Bar View"
    ''' <summary>
    ''' Does nothing unless the CollageII item on the Menu form is checked; nothing here restores
    ''' the controls it hides or shrinks.
    ''' </summary>
    Public Sub CollageAutomationII()
        Try
            If My.Forms.Menu.CollageII.CheckState = CheckState.Checked Then
                ' Hides all eight chord lists and the eight cmplayer controls so that only
                ' pictures remain in view.
                ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
                Me.cmplayer1.Visible = False
                Me.cmplayer2.Visible = False
                Me.cmplayer3.Visible = False
                Me.cmplayer4.Visible = False
                Me.cmplayer5.Visible = False
                Me.cmplayer6.Visible = False
                Me.cmplayer7.Visible = False
                Me.cmplayer8.Visible = False
                'play mode settings *******************************************************************
                Try
                    ' Under Option Compare Text the label text is compared as a string, not a
                    ' number: "12" > "0" is true, while an empty label or "0" is false. Any
                    ' passing list among 1 to 8 checks the shared group 1 switches
                    ' ActivarSelectores1 and RandomPicMvmnts1 plus its own PicChngeSel. Checking
                    ' an already checked box leaves it checked.
                    If Me.PiclistboxLbQty1.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel1.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty2.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel2.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty3.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel3.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty4.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel4.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty5.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel5.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty6.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel6.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty7.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel7.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty8.Text > "0" Then
                        Me.ActivarSelectores1.CheckState = CheckState.Checked : Me.RandomPicMvmnts1.CheckState = CheckState.Checked : Me.PicChngeSel8.CheckState = CheckState.Checked
                    End If
                Catch : End Try
                ' Lists 9 to 16 follow the same rule but drive group 2. This block has its own
                ' Try, so an error here does not skip group 1, though an error on one line skips
                ' the rest of this block.
                Try
                    If Me.PiclistboxLbQty9.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel9.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty10.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel10.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty11.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel11.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty12.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel12.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty13.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel13.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty14.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel14.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty15.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel15.CheckState = CheckState.Checked
                    End If
                    If Me.PiclistboxLbQty16.Text > "0" Then
                        Me.ActivarSelectores2.CheckState = CheckState.Checked : Me.RandomPicMvmnts2.CheckState = CheckState.Checked : Me.PicChngeSel16.CheckState = CheckState.Checked
                    End If
                Catch : End Try
                ' Checks the front select-all and timer switches for both groups whether or not
                ' any list passed the count tests above.
                Try : Me.FrontSelecAll1.CheckState = CheckState.Checked : Me.FrontSelecAll2.CheckState = CheckState.Checked : Me.FrontPicTimActAll.CheckState = CheckState.Checked : Me.FrontPicTimActAll2.CheckState = CheckState.Checked
                Catch : End Try
                ' All these hides share one Try, so if one control throws, every control after it
                ' on this line stays visible.
                Try : Me.PicContrlsIcon.Visible = False : Me.ViewAllFrontPictures.Visible = False : Me.PicWebPanel.Visible = False : Me.Functions.Visible = False : Me.tracksInf.Visible = False : Me.OpenMixingIcon.Visible = False : Me.SongFunctionAccessMnu.Visible = False : Me.AccessLocationSrc.Visible = False : Me.LoadAllWebPages.Visible = False : Me.ViewPlayNamesPnl.Visible = False : Me.PlayNamePanelAccess.Visible = False : Me.MovingIcons.Visible = False : Me.StopIconMoving.Visible = False : Me.CloseCollageM.Visible = False : Me.IconProfSelect.Visible = False : Me.IconSimpSelect.Visible = False : Me.cmChangeSz.Visible = False : Me.cmChangeSz2.Visible = False : Me.oneplayerview.Visible = False : Me.twoplayerview.Visible = False : Me.eightplayerview.Visible = False : Me.playbview1.Visible = False : Me.playbview2.Visible = False : Me.playbview3.Visible = False : Me.playbview4.Visible = False : Me.playbview5.Visible = False : Me.playbview6.Visible = False : Me.playbview7.Visible = False : Me.playbview8.Visible = False : Me.PicturesMainSel.Visible = False : Me.ConfigMainSel.Visible = False : Me.PlayersMainSel.Visible = False : Me.MiscMainSel.Visible = False : Me.HelpMainSel.Visible = False
                Catch : End Try
                ' Shrinks the eight player groups to 0 by 0 rather than hiding them; their Visible
                ' state is left as it was.
                Try : Me.PlayerGroup1.Size = New Size(0, 0) : Me.PlayerGroup2.Size = New Size(0, 0) : Me.PlayerGroup3.Size = New Size(0, 0) : Me.PlayerGroup4.Size = New Size(0, 0) : Me.PlayerGroup5.Size = New Size(0, 0) : Me.PlayerGroup6.Size = New Size(0, 0) : Me.PlayerGroup7.Size = New Size(0, 0) : Me.PlayerGroup8.Size = New Size(0, 0)
                Catch : End Try
            End If
        Catch
        End Try
    End Sub
#End Region
#Region "crun3()"
    ''' <summary>
    ''' Rebuilds picture lists 9, 14, 15 and 16 from image files and arms group 2 for picture
    ''' changes. The whole body sits in one Try, so the first failure skips every later step with no
    ''' message.
    ''' </summary>
    Public Sub crun3()
        Try
            Dim rm As Integer
            ' TransitionList is only a scratch collector: it is cleared here, filled from all four
            ' folders, copied out, then cleared again at the end.
            Me.TransitionList.Items.Clear()
            Me.PictureListBox9.Items.Clear()
            Me.PictureListBox14.Items.Clear()
            Me.PictureListBox15.Items.Clear()
            Me.PictureListBox16.Items.Clear()
            ' Each search walks every subfolder for nine image extensions. The folders are
            ' searched in the order Pictures, Music, Desktop, then C:\CmPictures, and that order
            ' sets the order of the lists.
            For Each foundFilepic16 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.png")
                Me.TransitionList.Items.Add(foundFilepic16)
            Next
            For Each foundFilepic17 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.png")
                Me.TransitionList.Items.Add(foundFilepic17)
            Next
            For Each foundFilepic18 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.png")
                Me.TransitionList.Items.Add(foundFilepic18)
            Next
            ' This fixed folder is searched last. If it does not exist, GetFiles throws and the
            ' catch skips the copying, so lists 9, 14, 15 and 16 stay empty while TransitionList
            ' keeps the paths already found.
            Dim ht As String = "C:\CmPictures"
            For Each foundFilepic19 As String In My.Computer.FileSystem.GetFiles(ht, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.png")
                Me.TransitionList.Items.Add(foundFilepic19)
            Next
            ' Copies every collected path into all four lists, so they hold identical contents in
            ' the same order; for example, 30 found files give 30 entries in each.
            For rm = 0 To Me.TransitionList.Items.Count - 1
                Me.PictureListBox9.Items.Add(Me.TransitionList.Items(rm))
                Me.PictureListBox14.Items.Add(Me.TransitionList.Items(rm))
                Me.PictureListBox15.Items.Add(Me.TransitionList.Items(rm))
                Me.PictureListBox16.Items.Add(Me.TransitionList.Items(rm))
            Next rm
            ' SelectedIndex is an Integer, so "-1" and "0" are converted to numbers, and a list
            ' with no selection gets its first item. If no image files were found, setting index 0
            ' on an empty list throws, and the labels and checkboxes below are not updated.
            If Me.PictureListBox9.SelectedIndex = "-1" Then
                Me.PictureListBox9.SelectedIndex = "0"
            End If
            If Me.PictureListBox14.SelectedIndex = "-1" Then
                Me.PictureListBox14.SelectedIndex = "0"
            End If
            If Me.PictureListBox15.SelectedIndex = "-1" Then
                Me.PictureListBox15.SelectedIndex = "0"
            End If
            If Me.PictureListBox16.SelectedIndex = "-1" Then
                Me.PictureListBox16.SelectedIndex = "0"
            End If
            ' The integer count becomes the label text, so 30 becomes "30". CollageAutomationII
            ' later tests these labels against "0" to decide which changers to check.
            Me.PiclistboxLbQty9.Text = Me.PictureListBox9.Items.Count
            Me.PiclistboxLbQty14.Text = Me.PictureListBox14.Items.Count
            Me.PiclistboxLbQty15.Text = Me.PictureListBox15.Items.Count
            Me.PiclistboxLbQty16.Text = Me.PictureListBox16.Items.Count
            ' Turns on group 2 and the changers for the four lists just filled, the same switches
            ' CollageAutomationII sets for lists whose count label passes its test.
            Me.RandomPicMvmnts2.CheckState = CheckState.Checked
            Me.ActivarSelectores2.CheckState = CheckState.Checked
            Me.PicChngeSel9.CheckState = CheckState.Checked
            Me.PicChngeSel14.CheckState = CheckState.Checked
            Me.PicChngeSel15.CheckState = CheckState.Checked
            Me.PicChngeSel16.CheckState = CheckState.Checked
            ' Clears both collage checkboxes on this form and the video-collage checkbox on the
            ' Menu form so that the two forms agree.
            Me.ActvCollageChk.CheckState = CheckState.Unchecked
            Me.ExtToVidCollageChk.CheckState = CheckState.Unchecked
            My.Forms.Menu.ExtToVidCollageChk.CheckState = CheckState.Unchecked
            ' Empties the scratch list now that its paths are held in the four picture lists.
            Me.TransitionList.Items.Clear()
        Catch : End Try
    End Sub
#End Region
End Class

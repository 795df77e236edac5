' Handles the Pics button click, which fades this form and CreatePic5 out, fades CreatePic5 back
' in, hides this form and switches CreatePic5 to show only its pictures display. It then lets the
' user pick files, appends their paths to the CPlayer background picture list and copies the list
' count into two labels. Three MouseMove handlers let the user drag the form by its panels,
' sharing the mPrevPos field as the grab point.
Imports AxWMPLib
Imports WMPLib
Imports System.Threading


Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form

    Private Sub Pics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pics.Click

        Try

            ' Efecto: Oscurecer forms - (Fade Effect in form )
            Dim iFade As Integer
            ' Nine steps take both forms from 0.9 to 0.1 opacity, 50 ms apart, so the fade-out
            ' lasts about 450 ms.
            For iFade = 90 To 10 Step -10
                Me.Opacity = iFade / 100
                Me.Refresh()
                My.Forms.CreatePic5.Opacity = iFade / 100
                My.Forms.CreatePic5.Refresh()
                System.Threading.Thread.Sleep(50)
            Next iFade

            Dim iFader As Double
            ' The Double step accumulates rounding, so the loop ends near 1.0; WinForms clamps
            ' Opacity above 1, so any overshoot is harmless.
            For iFader = 0 To 1.1 Step 0.1
                CreatePic5.Opacity = iFader
                CreatePic5.Refresh()
                Thread.Sleep(100)
            Next iFader
            ' WinForms treats 100 the same as 1.0, which leaves CreatePic5 fully opaque.
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            Me.Visible = False
            Scan.TimedLinks.CheckState = CheckState.Unchecked

            ' Every other panel is hidden and undocked, so MyPicturesDisplay alone fills
            ' CreatePic5 with DockStyle.Fill.
            CreatePic5.WebPreviewDisplay.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None

            CreatePic5.cmplayer1.Visible = False
            CreatePic5.cmplayer1.Dock = DockStyle.None

            CreatePic5.PelneliaFileExplorer.Visible = False
            CreatePic5.PelneliaFileExplorer.Dock = DockStyle.None

            CreatePic5.SpeechModule.Visible = False
            CreatePic5.SpeechModule.Dock = DockStyle.None

            CreatePic5.CategorySelection.Visible = False
            CreatePic5.CategorySelection.Dock = DockStyle.None

            CreatePic5.CategorySelection2.Visible = False
            CreatePic5.CategorySelection2.Dock = DockStyle.None

            CreatePic5.CategorySelection3.Visible = False
            CreatePic5.CategorySelection3.Dock = DockStyle.None

            CreatePic5.CategorySelection4.Visible = False
            CreatePic5.CategorySelection4.Dock = DockStyle.None

            CreatePic5.PDFdocumentViewer.Dock = DockStyle.None
            CreatePic5.PDFdocumentViewer.Visible = False

            CreatePic5.MyPicturesDisplay.Visible = True
            CreatePic5.MyPicturesDisplay.Dock = DockStyle.Fill
            CreatePic5.MyPicturesDisplay.Visible = True

            Try

                OpenFileDialog2.Title = "Pelnelia"
                OpenFileDialog2.Filter = "All Files |*.*"
                OpenFileDialog2.Multiselect = True
                ' On Cancel the panel switch above has already happened, so CreatePic5 still shows
                ' the pictures display even though no files are added.
                If OpenFileDialog2.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog2.Reset()
                    Return
                End If
                Dim stringa As String
                For Each stringa In OpenFileDialog2.FileNames
                    CPlayer.BackGPictureListbox.Items.Add(stringa)
                Next

                ' The string operands are converted to numbers; -1 means nothing is selected, so
                ' the first entry becomes selected. If the list were empty, this would throw, and
                ' the bare Catch would swallow it.
                If CPlayer.BackGPictureListbox.SelectedIndex = "-1" Then
                    CPlayer.BackGPictureListbox.SelectedIndex = "0"
                End If

                'Label que indica el total de imagenes que se han colocado en el picturebox

                CPlayer.BAckGMainPicLbQty.Text = CStr(CPlayer.BackGPictureListbox.Items.Count)

                ' The count is formatted with no decimals, so 1234 items shows as 1,234 under a
                ' culture that groups thousands.
                CreatePic5.PictureSlides.Text = FormatNumber(CPlayer.BAckGMainPicLbQty.Text, 0)

            Catch

            End Try

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Dragging keeps the grab point fixed. With mPrevPos at (10,10) and the pointer at (15,12),
    ''' the form moves by (5,2), and mPrevPos is set back to (10,10), because the pointer is now
    ''' that much nearer the form's origin.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove
        Try
            Dim mCurrent As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location = (Me.Location + mCurrent)
                mPrevPos = (e.Location - mCurrent)

            Else
                ' While no button is held, the grab point simply follows the pointer, so a drag
                ' starts from wherever the press happens.
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This uses the same drag logic as TableLayoutPanel1 and the same shared mPrevPos field.
    ''' </summary>
    Private Sub TableLayoutPanel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel2.MouseMove
        Try
            Dim mCurrent As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location = (Me.Location + mCurrent)
                mPrevPos = (e.Location - mCurrent)

            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' The same drag logic applies over the SplitContainer surface, so dragging works from any of
    ''' the three areas.
    ''' </summary>
    Private Sub SplitContainer1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitContainer1.MouseMove
        Try
            Dim mCurrent As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location = (Me.Location + mCurrent)
                mPrevPos = (e.Location - mCurrent)

            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub
End Class

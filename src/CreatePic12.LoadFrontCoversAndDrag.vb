' Fades the picture window in on load and out on close, and fills its two front image boxes and
' scrolling caption from the network, or from embedded art when no network is available. Mouse
' movement either drags the whole window or, when the sizer form's ChangeFrameSize box is checked,
' resizes it to follow the cursor. Two helpers switch the four edge panels between fixed colors.
' Every handler wraps its work in a Try block that discards exceptions, so a failure leaves the
' form in whatever state it had reached.
Option Compare Text
Imports System
Imports System.IO
Imports System.Security.Permissions
Imports System.Net
Imports System.Windows.Forms
Imports System.Net.NetworkInformation
Imports System.Threading
Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form


#Region "COLOR SELECTION"
    ''' <summary>
    ''' Sets all four edge panels to gray; pcolorsTrans below sets the same panels to SpringGreen.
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

            Panel1.BackColor = Color.SpringGreen
            Panel2.BackColor = Color.SpringGreen
            Panel3.BackColor = Color.SpringGreen
            Panel4.BackColor = Color.SpringGreen

        Catch ex As Exception

        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Expects file to be a Byte array, and the DirectCast throws for any other type. That error,
    ''' or a failed write, is silently ignored, and an existing file at filepath is overwritten
    ''' rather than appended to.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try

            Dim Files() As Byte = DirectCast(file, Byte())

            My.Computer.FileSystem.WriteAllBytes(filepath, Files, False)

        Catch
        End Try
    End Sub

    Private Sub CreatePic12_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            My.Forms.CPlayer.VideoScreen4.CheckState = CheckState.Unchecked
            Dim startPercent As Integer = 90
            Dim opacityPercent As Integer

            ' Steps opacity through 0.9, 0.8, down to 0.1 with 50 ms pauses, about 450 ms in all.
            ' Refresh repaints at each level because Sleep blocks the UI thread.
            For opacityPercent = startPercent To 10 Step -10
                Opacity = opacityPercent / 100
                Refresh()
                Thread.Sleep(50)
            Next opacityPercent
        Catch ex As Exception
        End Try


    End Sub

    Private Sub CreatePic12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            If My.Forms.PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown = True Then

                    ' While the button is held, the mouse's client X and Y become the new width
                    ' and height, so the lower-right corner follows the cursor.
                    Me.Width = e.X
                Else
                    ' Within 3 pixels of the right edge the cursor switches to VSplit as a resize
                    ' hint; the bottom edge gets HSplit the same way below.
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                If _mouseDown = True Then
                    Me.Height = e.Y
                Else
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' Drag mode example: with mPrevPos at (10,10) and the mouse at (15,12), delta is
                ' (5,2). The form moves by (5,2) and mPrevPos resets to (10,10), so the grab point
                ' stays fixed relative to the form.
                Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = System.Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + delta
                    mPrevPos = e.Location - delta
                Else
                    ' With the left button up, the point is only tracked, so the next drag starts
                    ' from it.
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try

    End Sub

    Private Sub CreatePic12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.AllowTransparency = False
            pcolorsTrans()
            Me.CreatePictureBox1.AllowDrop = True
            Me.FrontLeftPic.AllowDrop = True
            Me.FrontRightPic.AllowDrop = True

            Dim startLevel As Double = 0


            Dim opacityLevel As Double = 0

            ' Fades in by 0.1 steps with 50 ms pauses. The bound of 1.1, past full opacity, lets
            ' the last step land at or above 1.0.
            For opacityLevel = startLevel To 1.1 Step 0.1
                Opacity = opacityLevel
                Refresh()
                Thread.Sleep(50)
            Next opacityLevel

            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            pcolorsTrans()

            Try
                ' On the online path, an exception at any download or decode step skips the rest
                ' of this branch and leaves any cover already assigned in place.
                If NetworkInterface.GetIsNetworkAvailable = True Then


                    Dim myWebClient As New WebClient
                    Dim wmyfile1 As String = "https://media.example/front/cover1.jpg"
                    Dim bdata1 As Byte() = myWebClient.DownloadData(wmyfile1)
                    Dim memStreamA As New MemoryStream(bdata1)
                    Dim mFiles1 = New Bitmap(memStreamA)

                    FrontLeftPic.Image = mFiles1

                    Dim myWebClient2 As New WebClient
                    Dim wmyfile2 As String = "https://media.example/front/cover2.jpg"
                    Dim bdata2 As Byte() = myWebClient2.DownloadData(wmyfile2)
                    Dim memStreamA2 As New MemoryStream(bdata2)
                    Dim mFiles2 = New Bitmap(memStreamA2)

                    FrontRightPic.Image = mFiles2

                    ' The caption fetch has its own Try, so a failure here keeps both covers that
                    ' were already loaded.
                    Try


                        Dim wr As HttpWebRequest = CType(WebRequest.Create("https://media.example/front/message.txt"), HttpWebRequest)
                        Dim line As String
                        Using wres As HttpWebResponse = CType(wr.GetResponse, HttpWebResponse)
                            Dim mStream As New StreamReader(wres.GetResponseStream)
                            line = mStream.ReadToEnd
                        End Using

                        ' An empty response falls back to the same default caption used offline.
                        If line.ToString = "" Then
                            RollingText.Text = "C  L  I  C"

                        Else
                            RollingText.Text = line.ToString
                        End If
                    Catch ex As Exception
                    End Try
                Else
                    ' Offline, both boxes show the embedded FinalArt2 image under the default
                    ' caption.
                    RollingText.Text = "C  L  I  C"

                    FrontLeftPic.Image = My.Resources.FinalArt2
                    FrontRightPic.Image = My.Resources.FinalArt2

                End If


            Catch
            End Try

            ' Reached whether or not the network steps succeeded, because the inner Try catches
            ' their exceptions.
            Timer6.Enabled = True

        Catch
        End Try


    End Sub
End Class

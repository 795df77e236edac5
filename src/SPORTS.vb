' A small picture form that takes a dropped image file as its picture and can be moved by dragging
' it with the left mouse button. Mouse presses on its edge panels either resize the form or
' thicken and thin the panels, using timers. A double-click fades the form and starts a one-shot
' timer that opens a web address through the shell. The handlers share the public mPrevPos between
' three drag handlers, and the cursor and form anchors that sync and sync2 record for the resize
' timers. The PictureFrameSizer check states decide which timer a press starts, and the matching
' MouseUp handlers stop them.
Option Compare Text
#Region "SPORTS"
Public Class SPORTS

    ''' <summary>
    ''' Makes the picture box fill the 32 by 32 form, so its drag-and-drop and mouse handlers
    ''' receive input over the whole form; AllowDrop must be set for the picture box to raise
    ''' DragEnter and DragDrop at all.
    ''' </summary>
    Private Sub SPORTS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.CreatePictureBox1.AllowDrop = True
            Me.CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New System.Drawing.Size(32, 32)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim numero As Integer
            ' A new Random is made on every tick, so it is seeded from a fresh GUID hash rather
            ' than the clock; ticks close together still get different seeds.
            Dim aleatorio As New Random(Guid.NewGuid().GetHashCode())
            ' Next excludes its upper bound, so numero falls in 1 to 10. Values 1 to 7 open a saved
            ' link directly, and 8 to 10 check the network first.
            numero = aleatorio.Next(1, 11)
            If numero = 1 Then
                Try
                    ' An empty CreateText1 text launches the LinkWeek address instead, and Exit
                    ' Try then leaves this inner Try, so the empty address is never launched.
                    If CreateText1.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." & CreateText1.Text1.Text)
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf numero = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." & CreateText2.Text1.Text)
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf numero = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." & CreateText3.Text1.Text)
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf numero = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." & CreateText4.Text1.Text)
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf numero = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." & CreateText5.Text1.Text)
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf numero = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." & CreateText6.Text1.Text)
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf numero = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." & CreateText7.Text1.Text)
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf numero = 8 Then
                ' With no network interface available, the download is skipped and CreateText1 or
                ' LinkWeek is launched at once.
                If Not System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        If CreateText1.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText1.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                    ' The innermost Try here is the method's outer one, so Exit Try jumps straight
                    ' to disabling Timer1.
                    Exit Try
                End If
                ' Any failure in this block, including a fallback launch that throws, is caught by
                ' the Catch, which falls back to the same CreateText/LinkWeek choice.
                Try
                    ' A failed connection or an error status makes GetResponse throw, which sends
                    ' control to the Catch below and the same CreateText1 or LinkWeek choice.
                    Dim myRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/news/PageLink.txt"), System.Net.HttpWebRequest)
                    Dim myContent As String
                    Using myResponce As System.Net.HttpWebResponse = CType(myRequest.GetResponse(), System.Net.HttpWebResponse)
                        Dim sr As IO.StreamReader = New IO.StreamReader(myResponce.GetResponseStream)
                        myContent = sr.ReadToEnd
                        sr.Close()
                        myResponce.Close()
                    End Using
                    ' An empty download launches the same CreateText1 or LinkWeek choice, then
                    ' Exit Try leaves the enclosing Try and skips the launch below.
                    If myContent.ToString = "" Then
                        Try
                            If CreateText1.Text1.Text = "" Then
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Exit Try
                            End If
                            Process.Start("www." & CreateText1.Text1.Text)
                        Catch ex As Exception
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                        Exit Try
                    End If
                    Try
                        If CreateText1.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText1.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                Catch ex As Exception
                    Try
                        If CreateText1.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText1.Text1.Text)
                    Catch ex2 As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End Try
            ElseIf numero = 9 Then
                ' Same flow as case 8, with the PageLink2 file and CreateText2 as the saved link.
                If Not System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        If CreateText2.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText2.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                    Exit Try
                End If
                Try
                    ' A failed request or error status throws here and goes to the Catch that
                    ' launches CreateText2 or LinkWeek.
                    Dim myRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/news/PageLink2.txt"), System.Net.HttpWebRequest)
                    Dim myContent2 As String
                    Using myResponce As System.Net.HttpWebResponse = CType(myRequest.GetResponse(), System.Net.HttpWebResponse)
                        Dim sr As IO.StreamReader = New IO.StreamReader(myResponce.GetResponseStream)
                        myContent2 = sr.ReadToEnd
                        sr.Close()
                        myResponce.Close()
                    End Using
                    If myContent2.ToString = "" Then
                        Try
                            If CreateText2.Text1.Text = "" Then
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Exit Try
                            End If
                            Process.Start("www." & CreateText2.Text1.Text)
                        Catch ex As Exception
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                        Exit Try
                    End If
                    Try
                        If CreateText2.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText2.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                Catch ex As Exception
                    Try
                        If CreateText2.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText2.Text1.Text)
                    Catch ex2 As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End Try
            ElseIf numero = 10 Then
                ' Same flow as case 8, with the PageLink3 file and CreateText3 as the saved link.
                If Not System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        If CreateText3.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText3.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                    Exit Try
                End If
                Try
                    ' A failed request or error status throws here and goes to the Catch that
                    ' launches CreateText3 or LinkWeek.
                    Dim myRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/news/PageLink3.txt"), System.Net.HttpWebRequest)
                    Dim myContent3 As String
                    Using myResponce As System.Net.HttpWebResponse = CType(myRequest.GetResponse(), System.Net.HttpWebResponse)
                        Dim sr As IO.StreamReader = New IO.StreamReader(myResponce.GetResponseStream)
                        myContent3 = sr.ReadToEnd
                        sr.Close()
                        myResponce.Close()
                    End Using
                    If myContent3.ToString = "" Then
                        Try
                            If CreateText3.Text1.Text = "" Then
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Exit Try
                            End If
                            Process.Start("www." & CreateText3.Text1.Text)
                        Catch ex As Exception
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                        Exit Try
                    End If
                    Try
                        If CreateText3.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText3.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                Catch ex As Exception
                    Try
                        If CreateText3.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." & CreateText3.Text1.Text)
                    Catch ex2 As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End Try
            End If
        Catch ex As Exception
            ' Any exception escaping the cases, such as a LinkWeek launch that throws, ends here
            ' and opens the fixed launcher address; if that throws too, it is swallowed.
            Try
                Process.Start("http://www.launcher.example")
            Catch ex2 As Exception
            End Try
        End Try
        ' Disabling the timer after one tick makes each double-click open exactly one address;
        ' this line runs whether the launch worked or not.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Only file drops get an effect; for anything else Effect stays at none, so the drop is
    ''' refused and DragDrop is not raised.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the first dropped file into the picture box, replaces it with a 320 by 240 scaled copy
    ''' and disposes both the loaded image and the previous picture.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim myFiles() As String
                myFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim MyFiles1 As String
                ' Only the first of several dropped files is used.
                MyFiles1 = myFiles(0)
                ' A file that can't be read as an image throws here, and the catch leaves the
                ' picture as it was.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' Load replaces CreatePictureBox1.Image, which is why the old picture was saved
                ' above for disposal.
                CreatePictureBox1.Load(MyFiles1)
                ' Every dropped picture becomes 320 by 240 pixels whatever its aspect ratio, so a
                ' 640 by 240 image is squeezed to half its width.
                Dim SizeForPic As Size = New Size(320, 240)
                ' The Bitmap constructor draws a scaled copy, so this must run before the loaded
                ' image is disposed two lines below.
                Dim ResizeBitmap As Bitmap = New Bitmap(CreatePictureBox1.Image, SizeForPic)
                ' SetResolution changes only the DPI stored in the bitmap (320 horizontal, 240
                ' vertical); the pixel size stays 320 by 240.
                ResizeBitmap.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = ResizeBitmap
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fades the form out, then shows it fully and starts Timer1, whose tick opens one web address.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim alpha As Integer = 90
            Do
                ' alpha runs 90, 80 … 10, so there are nine steps of 100 ms. The UI thread is
                ' blocked for about 0.9 seconds, and Refresh is needed because the loop keeps
                ' normal painting from running.
                Me.Opacity = alpha / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                alpha -= 10
            Loop While (alpha >= 10)
            ' Form.Opacity clamps values above 1 to 1, so 100 makes the form fully opaque again.
            Me.Opacity = 100
            Timer1.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves the form while the left button is held, keeping the grabbed point under the cursor.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' e.X and e.Y are relative to the picture box, which moves with the form, so the delta
            ' is how far the cursor has moved from the grab point since the form was last moved.
            Dim mDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = System.Windows.Forms.Cursors.Cross
                ' Example: grabbed at (10,10), the cursor reaches (15,12), so the delta is (5,2)
                ' and the form moves 5 right and 2 down, putting (10,10) back under the cursor.
                Me.Location = Me.Location + mDelta
                ' e.Location minus the delta equals the previous mPrevPos, so the grab point stays
                ' fixed for the whole drag.
                mPrevPos = e.Location - mDelta
            Else
                ' Without the left button, each move records the current position, so a press
                ' starts a drag from where the cursor is.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Grab point shared by the picture box, Panel3 and Panel4 drag handlers, in the coordinates of
    ''' whichever control last raised a move; Nothing gives (0,0) until the first move.
    ''' </summary>
    Public mPrevPos As Point = Nothing
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' alx and clx hold the form's left edge and the cursor's X, both in screen coordinates,
    ''' recorded by sync for Timer2.
    ''' </summary>
    Private alx As Integer
    Private clx As Integer

    ''' <summary>
    ''' While the Panel1 press is held with PopOutPicRbtn checked, sets the form width to the
    ''' distance from its left edge to the cursor.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Uses the values from the previous sync, so the width trails the cursor by one tick;
            ' for example, a left edge at 100 and a cursor at 420 give a width of 320.
            Me.Width = clx - alx
            ' Recording new anchors after the resize means the next tick follows the cursor's
            ' latest position.
            sync()
            ' With ResizeIFramesAll checked, the listed CreatePic and PLAYLISTCOLOR objects get
            ' the same width as this form.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' alxH and clxh hold the form's top edge and the cursor's Y in screen coordinates, recorded by
    ''' sync2 for Timer3.
    ''' </summary>
    Private alxH As Integer
    Private clxh As Integer
    Private down As Boolean = False

    ''' <summary>
    ''' Height counterpart of Timer2: sets the form height to the distance from its top edge to the
    ''' cursor, while Panel2 is held.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Example: a top edge at 200 and a cursor at 440 give a height of 240, taken from the
            ' previous sync2.
            Me.Height = clxh - alxH
            sync2()
            ' With ResizeIFramesAll checked, the listed objects get the same height as this form.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Every tick, while Panel1 or Panel2 is held, changes the thickness of the four edge panels by
    ''' 2 pixels: widths for Panel1 and Panel3, heights for Panel2 and Panel4.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Without ResizeIFramesAll, only this form's panels change; if both ResizeIFrameInc
            ' and ResizeIFrameReduc are checked, the +2 and -2 cancel out.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += +2
                Panel2.Height += +2
                Panel3.Width += +2
                Panel4.Height += +2
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += -2
                Panel2.Height += -2
                Panel3.Width += -2
                Panel4.Height += -2
            End If


            ' With ResizeIFramesAll, the same -2 also applies to Panel1 to Panel4 of every listed
            ' object.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                CreatePic1.Panel1.Width += -2
                CreatePic1.Panel2.Height += -2
                CreatePic1.Panel3.Width += -2
                CreatePic1.Panel4.Height += -2
                Panel1.Width += -2
                Panel2.Height += -2
                Panel3.Width += -2
                Panel4.Height += -2
                CreatePic3.Panel1.Width += -2
                CreatePic3.Panel2.Height += -2
                CreatePic3.Panel3.Width += -2
                CreatePic3.Panel4.Height += -2
                CreatePic4.Panel1.Width += -2
                CreatePic4.Panel2.Height += -2
                CreatePic4.Panel3.Width += -2
                CreatePic4.Panel4.Height += -2
                CreatePic5.Panel1.Width += -2
                CreatePic5.Panel2.Height += -2
                CreatePic5.Panel3.Width += -2
                CreatePic5.Panel4.Height += -2
                CreatePic6.Panel1.Width += -2
                CreatePic6.Panel2.Height += -2
                CreatePic6.Panel3.Width += -2
                CreatePic6.Panel4.Height += -2
                CreatePic7.Panel1.Width += -2
                CreatePic7.Panel2.Height += -2
                CreatePic7.Panel3.Width += -2
                CreatePic7.Panel4.Height += -2
                CreatePic8.Panel1.Width += -2
                CreatePic8.Panel2.Height += -2
                CreatePic8.Panel3.Width += -2
                CreatePic8.Panel4.Height += -2
                CreatePic9.Panel1.Width += -2
                CreatePic9.Panel2.Height += -2
                CreatePic9.Panel3.Width += -2
                CreatePic9.Panel4.Height += -2
                PLAYLISTCOLOR.Panel1.Width += -2
                PLAYLISTCOLOR.Panel2.Height += -2
                PLAYLISTCOLOR.Panel3.Width += -2
                PLAYLISTCOLOR.Panel4.Height += -2
                CreatePic11.Panel1.Width += -2
                CreatePic11.Panel2.Height += -2
                CreatePic11.Panel3.Width += -2
                CreatePic11.Panel4.Height += -2
                CreatePic12.Panel1.Width += -2
                CreatePic12.Panel2.Height += -2
                CreatePic12.Panel3.Width += -2
                CreatePic12.Panel4.Height += -2
                CreatePic13.Panel1.Width += -2
                CreatePic13.Panel2.Height += -2
                CreatePic13.Panel3.Width += -2
                CreatePic13.Panel4.Height += -2
                CreatePic14.Panel1.Width += -2
                CreatePic14.Panel2.Height += -2
                CreatePic14.Panel3.Width += -2
                CreatePic14.Panel4.Height += -2
                CreatePic15.Panel1.Width += -2
                CreatePic15.Panel2.Height += -2
                CreatePic15.Panel3.Width += -2
                CreatePic15.Panel4.Height += -2
                CreatePic16.Panel1.Width += -2
                CreatePic16.Panel2.Height += -2
                CreatePic16.Panel3.Width += -2
                CreatePic16.Panel4.Height += -2
            End If
            ' With ResizeIFramesAll, the same +2 also applies to Panel1 to Panel4 of every listed
            ' object.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                CreatePic1.Panel1.Width += +2
                CreatePic1.Panel2.Height += +2
                CreatePic1.Panel3.Width += +2
                CreatePic1.Panel4.Height += +2
                Panel1.Width += +2
                Panel2.Height += +2
                Panel3.Width += +2
                Panel4.Height += +2
                CreatePic3.Panel1.Width += +2
                CreatePic3.Panel2.Height += +2
                CreatePic3.Panel3.Width += +2
                CreatePic3.Panel4.Height += +2
                CreatePic4.Panel1.Width += +2
                CreatePic4.Panel2.Height += +2
                CreatePic4.Panel3.Width += +2
                CreatePic4.Panel4.Height += +2
                CreatePic5.Panel1.Width += +2
                CreatePic5.Panel2.Height += +2
                CreatePic5.Panel3.Width += +2
                CreatePic5.Panel4.Height += +2
                CreatePic6.Panel1.Width += +2
                CreatePic6.Panel2.Height += +2
                CreatePic6.Panel3.Width += +2
                CreatePic6.Panel4.Height += +2
                CreatePic7.Panel1.Width += +2
                CreatePic7.Panel2.Height += +2
                CreatePic7.Panel3.Width += +2
                CreatePic7.Panel4.Height += +2
                CreatePic8.Panel1.Width += +2
                CreatePic8.Panel2.Height += +2
                CreatePic8.Panel3.Width += +2
                CreatePic8.Panel4.Height += +2
                CreatePic9.Panel1.Width += +2
                CreatePic9.Panel2.Height += +2
                CreatePic9.Panel3.Width += +2
                CreatePic9.Panel4.Height += +2
                PLAYLISTCOLOR.Panel1.Width += +2
                PLAYLISTCOLOR.Panel2.Height += +2
                PLAYLISTCOLOR.Panel3.Width += +2
                PLAYLISTCOLOR.Panel4.Height += +2
                CreatePic11.Panel1.Width += +2
                CreatePic11.Panel2.Height += +2
                CreatePic11.Panel3.Width += +2
                CreatePic11.Panel4.Height += +2
                CreatePic12.Panel1.Width += +2
                CreatePic12.Panel2.Height += +2
                CreatePic12.Panel3.Width += +2
                CreatePic12.Panel4.Height += +2
                CreatePic13.Panel1.Width += +2
                CreatePic13.Panel2.Height += +2
                CreatePic13.Panel3.Width += +2
                CreatePic13.Panel4.Height += +2
                CreatePic14.Panel1.Width += +2
                CreatePic14.Panel2.Height += +2
                CreatePic14.Panel3.Width += +2
                CreatePic14.Panel4.Height += +2
                CreatePic15.Panel1.Width += +2
                CreatePic15.Panel2.Height += +2
                CreatePic15.Panel3.Width += +2
                CreatePic15.Panel4.Height += +2
                CreatePic16.Panel1.Width += +2
                CreatePic16.Panel2.Height += +2
                CreatePic16.Panel3.Width += +2
                CreatePic16.Panel4.Height += +2
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A press on Panel2 starts the height timer in pop-out mode, and the panel timer in grow or
    ''' shrink mode.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                ' sync2 runs after Start without risk, since a tick cannot be handled before this
                ' handler returns; the first tick then measures from the press point.
                sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                ' Starting an already running timer has no effect, so pressing with both modes
                ' checked starts Timer4 only once.
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stops both timers that a Panel2 press may have started, whatever mode is checked now.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' A final sync2 in pop-out mode keeps the anchors in step with where the cursor
                ' was released.
                sync2()
            End If
            Timer4.Stop()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Width counterpart of Panel2_MouseDown: starts Timer2 and records anchors in pop-out mode, or
    ''' starts Timer4 in grow or shrink mode.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stops Timer2 and Timer4 and records fresh anchors, whatever mode is checked.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A double-click on Panel4 gives all four edge panels one chosen color.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' On cancel, the dialog is reset, so its color goes back to its default and the
                ' panels keep their look.
                ColorDialog1.Reset()
            Else
                ' Background images are cleared first, since a background image would be drawn
                ' over the chosen BackColor.
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves the form like the picture box drag, keeping the grab point on Panel3 under the cursor,
    ''' but without changing the cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim mDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location = Me.Location + mDelta
                mPrevPos = e.Location - mDelta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same drag as Panel3; Panel4 also handles the color double-click.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim mDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location = Me.Location + mDelta
                mPrevPos = e.Location - mDelta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Records the form's left edge and the cursor's X, both in screen coordinates, so Timer2 can
    ''' take their difference as the width.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Records the form's top edge and the cursor's Y, both in screen coordinates, so Timer3 can
    ''' take their difference as the height.
    ''' </summary>
    Public Sub sync2()
        Try

            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception

        End Try
    End Sub

End Class
#End Region

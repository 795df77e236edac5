' Implements a small picture frame window that takes a dropped image file, can be dragged by its
' picture or by Panel3 and Panel4, and has its Panel1 to Panel4 resized or recoloured; some
' changes can also be applied to a list of sibling frame forms. Pressing on Panel1 or Panel2
' starts Timer2 or Timer3, and each tick sets this form's width or height from snapshots that sync
' and sync2 take of the form edge and the cursor; releasing the button stops the timer. Timer4
' grows or shrinks the panels by two pixels per tick while the button is held. Double-clicking the
' picture fades the form and starts Timer1, which opens one randomly chosen web address and then
' disables itself.
Option Compare Text

Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation


''' <summary>
''' Each member with a body wraps it in Try/Catch, and most catches are empty, so a failing step
''' ends the handler silently and keeps whatever changes the earlier steps already made.
''' </summary>
Public Class CreatePic20
    ''' <summary>
    ''' Last pointer position, in the client coordinates of whichever control last raised MouseMove;
    ''' the picture box, Panel3 and Panel4 drag handlers all read and write this one field.
    ''' </summary>
    Public mPrevPos As New System.Drawing.Point

    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' alx and clx hold the form's left edge and the cursor X taken by sync, and alxH and clxh hold
    ''' the matching Y values taken by sync2; Timer2 and Timer3 use their differences as the new
    ''' width and height.
    ''' </summary>
    Dim alx, clx, alxH, clxh As Integer
    Dim down As Boolean = False

    ''' <summary>
    ''' Only a file-list drag gets an effect; for other data the effect stays at its default of
    ''' none, so the drop is refused and DragDrop is not raised.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseClick

    End Sub

    Private Sub CreatePic20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try


            Me.AllowTransparency = True
            ' Without AllowDrop the picture box raises neither DragEnter nor DragDrop, so file
            ' drops would not work.
            Me.CreatePictureBox1.AllowDrop = True
            Me.CreatePictureBox1.Dock = DockStyle.Fill
            ' This is only the starting size; Timer2 and Timer3 change the width and height later
            ' while a panel is held.
            Me.Size = New Size(20, 18)

        Catch ex As Exception
        End Try

    End Sub

  
    ''' <summary>
    ''' Picks a number from 1 to 10 and opens a web address built from the text it selects, with
    ''' layered fallbacks when a source is empty or a start fails; it runs once for each time the
    ''' timer is started.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim thisVal As Integer
            ' The seed is a new Guid's hash, so each tick gets its own seed even when Random
            ' objects are created in quick succession.
            Dim thisRandom As New System.Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so thisVal is 1 to 10 with equal chances:
            ' values 1 to 7 read CreateText1 to CreateText7, and values 8 to 10 first try a remote
            ' text file.
            thisVal = thisRandom.Next(1, 11)

            ' Link Index for CreatePic20

            If thisVal = 1 Then
                Try
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                    End If

                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf thisVal = 2 Then
                ' Values 2 to 7 repeat the value 1 pattern, each with its own CreateText form.
                Try
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                    End If

                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf thisVal = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                    End If

                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf thisVal = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText4.Text1.Text)
                    End If

                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf thisVal = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText5.Text1.Text)
                    End If

                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf thisVal = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText6.Text1.Text)
                    End If

                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf thisVal = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText7.Text1.Text)
                    End If

                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf thisVal = 8 Then

                ' This only reports whether any network interface is up, not whether the server
                ' can be reached; with no interface the request is skipped and the CreateText1
                ' choice is used directly.
                If NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/links/NewsPageLink.txt"), HttpWebRequest)
                        Dim newstext As String
                        ' GetResponse blocks the UI thread until the server answers or the request
                        ' times out. An error status or a failed request is caught by the Catch
                        ' below, which falls back to the same CreateText/LinkWeek choice.
                        Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                            ' ReadToEnd takes the whole body as one string, and the Using block
                            ' disposes the response even if reading throws.
                            Dim sr As New StreamReader(response.GetResponseStream())
                            newstext = sr.ReadToEnd()
                            sr.Close()
                            response.Close()
                        End Using

                        ' An empty body falls back to CreateText1 and then LinkWeek, in the same
                        ' order as value 1.
                        If newstext.ToString = "" Then
                            Try
                                If CreateText1.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                                End If

                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                ' A non-empty body is appended exactly as it was read, with no
                                ' trimming or checking.
                                System.Diagnostics.Process.Start("www." & newstext)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try

                        End If

                    Catch ex As Exception
                        Try
                            If CreateText1.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText1.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                        End If

                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If

                'NewsLink for CreatePic20

            ElseIf thisVal = 9 Then
                If NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/links/NewsPageLink2.txt"), HttpWebRequest)
                        Dim newstext2 As String
                        ' Same request and blocking behaviour as value 8, using slot 2 for the
                        ' fallback.
                        Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                            Dim sr As New StreamReader(response.GetResponseStream())
                            newstext2 = sr.ReadToEnd()
                            sr.Close()
                            response.Close()
                        End Using

                        ' As for value 8: an empty body uses CreateText2, and an empty CreateText2
                        ' uses LinkWeek.
                        If newstext2.ToString = "" Then
                            Try
                                If CreateText2.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                                End If

                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." & newstext2)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If


                    Catch ex As Exception
                        Try
                            If CreateText2.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText2.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                        End If

                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If

            ElseIf thisVal = 10 Then
                If NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://files.example/links/NewsPageLink3.txt"), HttpWebRequest)
                        Dim newstext3 As String
                        ' Same request and blocking behaviour as value 8, using slot 3 for the
                        ' fallback.
                        Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                            Dim sr As New StreamReader(response.GetResponseStream())
                            newstext3 = sr.ReadToEnd()
                            sr.Close()
                            response.Close()
                        End Using

                        ' As for value 8: an empty body uses CreateText3, and an empty CreateText3
                        ' uses LinkWeek.
                        If newstext3.ToString = "" Then
                            Try
                                If CreateText3.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                                End If

                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." & newstext3)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If


                    Catch ex As Exception
                        Try
                            If CreateText3.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText3.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                        End If

                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If

            End If
        Catch ex As Exception

            ' Any exception that escapes the inner catches, such as a failed LinkWeek start, ends
            ' here and opens a fixed address; if that start also fails, it is ignored.
            Try
                Process.Start("http://www.linkhub.example")
            Catch
            End Try

        End Try
        ' The timer disables itself after one tick whether or not a link opened, so each
        ' double-click opens at most one address.
        Timer1.Enabled = False
    End Sub

    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' The FileDrop data is an array of full paths, one for each dragged item.
                Dim filePath() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                ' When several files are dropped, only the first path is used and the others are
                ' ignored.
                Dim txtFiletoRead As String = filePath(0)

                ' The current image is kept before Load replaces it, so it can be disposed once
                ' the new picture is in place.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' Load reads the file synchronously; a file that is not an image throws, and the
                ' Catch then skips the resize and disposal steps below.
                CreatePictureBox1.Load(txtFiletoRead)
                ' The copy is always 320 by 240 pixels, whatever the source proportions: 640x480
                ' is halved on each side, while 1000x500 is squeezed horizontally and stretched
                ' vertically.
                Dim objBitmap As New Bitmap(Me.CreatePictureBox1.Image, New Size(320, 240))
                ' SetResolution changes only the stored dots-per-inch values, 320 horizontally and
                ' 240 vertically; the pixel size stays 320 by 240.
                objBitmap.SetResolution(320, 240)
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                ' The box shows the scaled copy, which holds its own pixels, so the image loaded
                ' from the file can be disposed right after.
                Me.CreatePictureBox1.Image = objBitmap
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
    ''' Fades the form out in steps and then starts Timer1, so the link opens after the fade.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick

        'Animate VisTrans

        Try
            ' x runs 90, 80 and so on down to 10, which is nine steps of opacity from 0.9 to 0.1.
            For x As Integer = 90 To 10 Step -10

                Me.Opacity = x / 100
                ' Sleep blocks the message loop, so Refresh is needed to paint each step; the loop
                ' keeps the form unresponsive for about 900 ms.
                Me.Refresh()
                Threading.Thread.Sleep(100)

            Next

            ' WinForms limits Opacity to the range 0 to 1 and sets values above 1 to 1.0, so this
            ' makes the form fully opaque again.
            Me.Opacity = 100
            ' Timer1 ticks once after its interval and then disables itself.
            Me.Timer1.Start()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Drags the whole form while the left button is held over the picture box.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' The offset is how far the pointer moved since the last event, measured in the
            ' picture box's client coordinates.
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                ' Example: mPrevPos (10,10) and the pointer at (15,12) give offset (5,2), so the
                ' form moves 5 right and 2 down.
                Me.Location += offset
                ' After the move the pointer lies at (15,12) minus (5,2), which is (10,10)
                ' relative to the moved form, so the next event measures only the new movement.
                mPrevPos = e.Location - offset
            Else
                ' With no left button held, the anchor simply follows the pointer, so a drag
                ' starts from the press point and does not jump.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs while Panel1 is held in pop-out mode and sets the width to the gap between the form's
    ''' left edge and the cursor.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Example: form at X 100 and cursor at X 420 give a width of 320; the values come from
            ' the previous sync call, so the width trails the cursor by one tick.
            Me.Width = clx - alx
            ' This takes a fresh snapshot for the next tick; Panel1_MouseDown takes the first one
            ' so the first tick has values.
            sync()

            ' With the all-frames option checked, the listed sibling forms get the same width.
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

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The vertical version of Timer2: it runs while Panel2 is held in pop-out mode and sets the
    ''' height to the cursor Y minus the form's top, using sync2 snapshots.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            sync2()

            ' With the all-frames option checked, the listed sibling forms get the same height.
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

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs while Panel1 or Panel2 is held with the grow or shrink option checked; each tick
    ''' changes Panel1 and Panel3 widths and Panel2 and Panel4 heights by 2 pixels, so 10 ticks make
    ''' a 20-pixel change.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Without the all-frames option, only this form's four panels change.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width += 2
                Me.Panel2.Height += 2
                Me.Panel3.Width += 2
                Me.Panel4.Height += 2
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width -= 2
                Me.Panel2.Height -= 2
                Me.Panel3.Width -= 2
                Me.Panel4.Height -= 2
            End If

            ' With the all-frames option, this form's panels and the same four panels on each
            ' listed sibling form shrink together.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then


                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2

                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2

                CreatePic3.Panel1.Width -= 2
                CreatePic3.Panel2.Height -= 2
                CreatePic3.Panel3.Width -= 2
                CreatePic3.Panel4.Height -= 2

                CreatePic4.Panel1.Width -= 2
                CreatePic4.Panel2.Height -= 2
                CreatePic4.Panel3.Width -= 2
                CreatePic4.Panel4.Height -= 2

                CreatePic5.Panel1.Width -= 2
                CreatePic5.Panel2.Height -= 2
                CreatePic5.Panel3.Width -= 2
                CreatePic5.Panel4.Height -= 2

                CreatePic6.Panel1.Width -= 2
                CreatePic6.Panel2.Height -= 2
                CreatePic6.Panel3.Width -= 2
                CreatePic6.Panel4.Height -= 2

                CreatePic7.Panel1.Width -= 2
                CreatePic7.Panel2.Height -= 2
                CreatePic7.Panel3.Width -= 2
                CreatePic7.Panel4.Height -= 2

                CreatePic8.Panel1.Width -= 2
                CreatePic8.Panel2.Height -= 2
                CreatePic8.Panel3.Width -= 2
                CreatePic8.Panel4.Height -= 2

                CreatePic9.Panel1.Width -= 2
                CreatePic9.Panel2.Height -= 2
                CreatePic9.Panel3.Width -= 2
                CreatePic9.Panel4.Height -= 2

                PLAYLISTCOLOR.Panel1.Width -= 2
                PLAYLISTCOLOR.Panel2.Height -= 2
                PLAYLISTCOLOR.Panel3.Width -= 2
                PLAYLISTCOLOR.Panel4.Height -= 2


                CreatePic11.Panel1.Width -= 2
                CreatePic11.Panel2.Height -= 2
                CreatePic11.Panel3.Width -= 2
                CreatePic11.Panel4.Height -= 2

                CreatePic12.Panel1.Width -= 2
                CreatePic12.Panel2.Height -= 2
                CreatePic12.Panel3.Width -= 2
                CreatePic12.Panel4.Height -= 2

                CreatePic13.Panel1.Width -= 2
                CreatePic13.Panel2.Height -= 2
                CreatePic13.Panel3.Width -= 2
                CreatePic13.Panel4.Height -= 2

                CreatePic14.Panel1.Width -= 2
                CreatePic14.Panel2.Height -= 2
                CreatePic14.Panel3.Width -= 2
                CreatePic14.Panel4.Height -= 2

                CreatePic15.Panel1.Width -= 2
                CreatePic15.Panel2.Height -= 2
                CreatePic15.Panel3.Width -= 2
                CreatePic15.Panel4.Height -= 2

                CreatePic16.Panel1.Width -= 2
                CreatePic16.Panel2.Height -= 2
                CreatePic16.Panel3.Width -= 2
                CreatePic16.Panel4.Height -= 2

            End If

            ' With the all-frames option, this form's panels and the same four panels on each
            ' listed sibling form grow together.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2

                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

                CreatePic3.Panel1.Width += 2
                CreatePic3.Panel2.Height += 2
                CreatePic3.Panel3.Width += 2
                CreatePic3.Panel4.Height += 2

                CreatePic4.Panel1.Width += 2
                CreatePic4.Panel2.Height += 2
                CreatePic4.Panel3.Width += 2
                CreatePic4.Panel4.Height += 2

                CreatePic5.Panel1.Width += 2
                CreatePic5.Panel2.Height += 2
                CreatePic5.Panel3.Width += 2
                CreatePic5.Panel4.Height += 2

                CreatePic6.Panel1.Width += 2
                CreatePic6.Panel2.Height += 2
                CreatePic6.Panel3.Width += 2
                CreatePic6.Panel4.Height += 2

                CreatePic7.Panel1.Width += 2
                CreatePic7.Panel2.Height += 2
                CreatePic7.Panel3.Width += 2
                CreatePic7.Panel4.Height += 2

                CreatePic8.Panel1.Width += 2
                CreatePic8.Panel2.Height += 2
                CreatePic8.Panel3.Width += 2
                CreatePic8.Panel4.Height += 2

                CreatePic9.Panel1.Width += 2
                CreatePic9.Panel2.Height += 2
                CreatePic9.Panel3.Width += 2
                CreatePic9.Panel4.Height += 2

                PLAYLISTCOLOR.Panel1.Width += 2
                PLAYLISTCOLOR.Panel2.Height += 2
                PLAYLISTCOLOR.Panel3.Width += 2
                PLAYLISTCOLOR.Panel4.Height += 2


                CreatePic11.Panel1.Width += 2
                CreatePic11.Panel2.Height += 2
                CreatePic11.Panel3.Width += 2
                CreatePic11.Panel4.Height += 2

                CreatePic12.Panel1.Width += 2
                CreatePic12.Panel2.Height += 2
                CreatePic12.Panel3.Width += 2
                CreatePic12.Panel4.Height += 2

                CreatePic13.Panel1.Width += 2
                CreatePic13.Panel2.Height += 2
                CreatePic13.Panel3.Width += 2
                CreatePic13.Panel4.Height += 2

                CreatePic14.Panel1.Width += 2
                CreatePic14.Panel2.Height += 2
                CreatePic14.Panel3.Width += 2
                CreatePic14.Panel4.Height += 2

                CreatePic15.Panel1.Width += 2
                CreatePic15.Panel2.Height += 2
                CreatePic15.Panel3.Width += 2
                CreatePic15.Panel4.Height += 2

                CreatePic16.Panel1.Width += 2
                CreatePic16.Panel2.Height += 2
                CreatePic16.Panel3.Width += 2
                CreatePic16.Panel4.Height += 2

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts the timers that match the PictureFrameSizer options; they run until Panel2_MouseUp
    ''' stops them.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Me.Timer3.Start()
                ' The first snapshot is taken here so Timer3's first tick measures from the
                ' current form top and cursor.
                sync2()
            End If

            ' Whether the grow or shrink option is checked, the same Timer4 starts, and its tick
            ' reads the options again to choose the direction.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Me.Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Me.Timer4.Start()
            End If

        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try

            ' Timer3 is stopped in every case, even when pop-out mode was turned off during the
            ' drag.
            Me.Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' A fresh snapshot here makes the next pop-out resize start from the current
                ' cursor position.
                sync2()
            End If

            Try
                Me.Timer4.Stop()
            Catch
            End Try

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Width counterpart of Panel2_MouseDown: pop-out mode starts Timer2 with a fresh sync
    ''' snapshot, and the grow or shrink option starts Timer4.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Me.Timer2.Start()
                sync()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Me.Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Me.Timer4.Start()
            End If

        Catch
        End Try
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try


            Me.Timer2.Stop()
            ' Unlike Panel2_MouseUp, the snapshot is refreshed here whatever pop-out mode is set
            ' to.
            sync()

            Me.Timer4.Stop()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user choose a solid colour for all four panels by double-clicking Panel4.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick

        'Color Dialog Choose Background 20


        Try

            ' On cancel, Reset returns the dialog to its default colour, and the panels are not
            ' changed.
            If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If

            ' Any background image paints over BackColor, so the images are removed first to make
            ' the chosen colour show.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic as the picture box handler but without the cursor change; mPrevPos is in
    ''' Panel3's client coordinates here.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += offset
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as the picture box handler but without the cursor change; mPrevPos is in
    ''' Panel4's client coordinates here.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += offset
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Records the form's left edge and the cursor X, both in screen coordinates, which Timer2
    ''' subtracts to get the new width.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Records the form's top edge and the cursor Y, both in screen coordinates, which Timer3
    ''' subtracts to get the new height; unlike sync it is Public.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try

    End Sub
End Class

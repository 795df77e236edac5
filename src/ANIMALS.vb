' Shows a small form holding a dropped picture, which can be dragged by the picture or by its side
' panels and resized or recoloured through those panels. Double-clicking the picture fades the
' form, restores it and starts Timer1. Timer1 then makes one attempt to open a web address, chosen
' at random from the CreateText forms, a remote text file or CreatePic14.LinkWeek, and disables
' itself. Pressing Panel1 or Panel2 starts Timer2, Timer3 or Timer4, depending on the
' PictureFrameSizer options, and releasing the panel stops them; the resize timers read screen
' snapshots taken by sync and sync2. mPrevPos is shared by every drag handler, and Option Compare
' Text makes the string equality tests here ignore case.
Option Compare Text
Imports System.Net
Imports System.IO

''' <summary>
''' Every handler wraps its work in Try, so an error is either swallowed or turned into a fallback
''' address instead of being raised from the event.
''' </summary>
Public Class ANIMALS
    ''' <summary>
    ''' Last cursor position, in the client coordinates of whichever control raised the last
    ''' MouseMove. While the left button is held it stays at the grab point, so the next move's
    ''' difference is exactly how far the form must shift.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False

    ''' <summary>
    ''' Runs once when the form is first shown and sets up the picture area and the starting size.
    ''' </summary>
    Private Sub ANIMALS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Enables form transparency, which the Opacity fade in the double-click handler relies
            ' on.
            Me.AllowTransparency = True
            ' AllowDrop is what lets DragEnter and DragDrop fire on the picture box. Fill
            ' stretches it over the client area that other docked controls leave free, so drags
            ' and double-clicks there reach the picture box handlers.
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            ' The form starts at 32 by 32 pixels; the Panel1 and Panel2 resize timers change it
            ' later.
            Me.Size = New System.Drawing.Size(32, 32)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs once for each Timer1.Start. It picks a number from 1 to 10, asks the shell to open one
    ''' address, and then disables Timer1 whatever happened, so another double-click is needed to
    ''' open another address.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' A fresh generator is made each tick, seeded from a new Guid's hash, so ticks close
            ' together in time do not share a seed as clock-seeded generators can.
            Dim Random As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so value is 1 through 10, each equally likely.
            Dim value As Integer = Random.Next(1, 11)

            If value = 1 Then
                Try
                    If CreateText1.Text1.Text = ("") Then
                        ' LinkWeek is the shared fallback for every branch of this tick.
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                    End If
                Catch ex As Exception
                    ' This Catch also runs when Process.Start fails for the CreateText address, so
                    ' a bad Text1 still leads to LinkWeek. If this start throws too, the outer
                    ' Catch at the end of the tick takes over.
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 2 Then
                ' Same rule as value 1, using CreateText2.
                Try
                    If CreateText2.Text1.Text = ("") Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf value = 3 Then

                ' Same rule as value 1, using CreateText3.
                Try
                    If CreateText3.Text1.Text = ("") Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf value = 4 Then
                ' Same rule as value 1, using CreateText4.
                Try
                    If CreateText4.Text1.Text = ("") Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText4.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf value = 5 Then
                ' Same rule as value 1, using CreateText5.
                Try
                    If CreateText5.Text1.Text = ("") Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText5.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf value = 6 Then
                ' Same rule as value 1, using CreateText6.
                Try
                    If CreateText6.Text1.Text = ("") Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText6.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf value = 7 Then
                ' Same rule as value 1, using CreateText7.
                Try
                    If CreateText7.Text1.Text = ("") Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText7.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try

            ElseIf value = 8 Then
                ' Values 8, 9 and 10 fetch an address from PageLink, PageLink2 and PageLink3
                ' respectively. They fall back to CreateText1, CreateText2 and CreateText3 when no
                ' network is up, when the body is empty or when the fetch fails.
                ' GetIsNetworkAvailable only reports whether some interface is up, so a request
                ' can still fail and land in the Catch.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                    Try
                        Dim WebReq As HttpWebRequest
                        Dim WebRes As HttpWebResponse
                        Dim result As String
                        ' If the request or the read throws, the Catch of this block falls back
                        ' to the same CreateText/LinkWeek choice.
                        WebReq = DirectCast(HttpWebRequest.Create("https://links.example/news/PageLink.txt"), HttpWebRequest)
                        ' GetResponse is synchronous, so the tick waits here until the server
                        ' answers or the request fails; an error status throws a WebException that
                        ' goes to the Catch below.
                        WebRes = DirectCast(WebReq.GetResponse(), HttpWebResponse)
                        ' Using disposes the response at End Using even if the read throws; the
                        ' Close calls inside release it earlier on the normal path.
                        Using WebRes
                            ' The reader wraps the response stream, and the whole body is read in
                            ' one call.
                            Dim srea As StreamReader = New StreamReader(WebRes.GetResponseStream())
                            ' The whole body becomes the address text; nothing here trims or
                            ' checks it.
                            result = srea.ReadToEnd
                            srea.Close()
                            WebRes.Close()
                        End Using

                        ' An empty body means the file offers no address, so the local CreateText1
                        ' text is used, with the usual LinkWeek fallback.
                        If result.ToString = "" Then
                            Try
                                If CreateText1.Text1.Text = ("") Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else

                            Try
                                System.Diagnostics.Process.Start("www." & result)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If

                    Catch ex As Exception
                        ' Reached when creating the request, getting the response or reading the
                        ' body throws, for example on a timeout or an error status; the local
                        ' CreateText1 choice is used.
                        Try
                            If CreateText1.Text1.Text = ("") Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    ' No interface is up, so no request is made and the CreateText1 choice is used
                    ' directly.
                    Try
                        If CreateText1.Text1.Text = ("") Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try

                End If

            ElseIf value = 9 Then
                ' Same flow as value 8, reading PageLink2 and falling back to CreateText2.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                    Try
                        Dim WebReq As HttpWebRequest
                        Dim WebRes As HttpWebResponse
                        Dim result As String
                        WebReq = DirectCast(HttpWebRequest.Create("https://links.example/news/PageLink2.txt"), HttpWebRequest)
                        WebRes = DirectCast(WebReq.GetResponse(), HttpWebResponse)
                        Using WebRes
                            Dim srea As StreamReader = New StreamReader(WebRes.GetResponseStream())
                            result = srea.ReadToEnd
                            srea.Close()
                            WebRes.Close()
                        End Using

                        ' An empty PageLink2 body sends this branch to CreateText2.
                        If result.ToString = "" Then
                            Try
                                If CreateText2.Text1.Text = ("") Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." & result)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If

                    Catch ex As Exception
                        ' A failed PageLink2 fetch also falls back to CreateText2.
                        Try
                            If CreateText2.Text1.Text = ("") Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    ' Offline, value 9 goes straight to CreateText2.
                    Try
                        If CreateText2.Text1.Text = ("") Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try

                End If


            ElseIf value = 10 Then
                ' Same flow as value 8, reading PageLink3 and falling back to CreateText3.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                    Try
                        Dim WebReq As HttpWebRequest
                        Dim WebRes As HttpWebResponse
                        Dim result As String
                        WebReq = DirectCast(HttpWebRequest.Create("https://links.example/news/PageLink3.txt"), HttpWebRequest)
                        WebRes = DirectCast(WebReq.GetResponse(), HttpWebResponse)
                        ' In this branch only the Using releases the response, at End Using, after
                        ' the body has been read.
                        Using WebRes
                            Dim srea As StreamReader = New StreamReader(WebRes.GetResponseStream())
                            result = srea.ReadToEnd
                        End Using

                        ' An empty PageLink3 body sends this branch to CreateText3.
                        If result.ToString = "" Then
                            Try
                                If CreateText3.Text1.Text = ("") Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." & result)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If

                    Catch ex As Exception
                        ' A failed PageLink3 fetch also falls back to CreateText3.
                        Try
                            If CreateText3.Text1.Text = ("") Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    ' Offline, value 10 goes straight to CreateText3.
                    Try
                        If CreateText3.Text1.Text = ("") Then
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
            ' Reached when a Catch above throws again, for example when the LinkWeek start fails.
            ' It opens a fixed address and ignores any further failure.
            Try
                System.Diagnostics.Process.Start("http://www.links.example")
            Catch ex2 As Exception
            End Try
        End Try

        ' This sits after the Try so it runs on every path, which gives each Start of Timer1
        ' exactly one attempt.
        Timer1.Enabled = False

    End Sub
    ''' <summary>
    ''' Only file drops are accepted. For any other data the effect stays at its default of None, so
    ''' the cursor shows the drop as refused and DragDrop is not raised.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            ' This is checked again here because DragDrop should act only on file lists.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                ' The Object returned by GetData is converted implicitly to a String array.
                Dim fileList() As String = e.Data.GetData(DataFormats.FileDrop)
                ' When several files are dropped, only the first path is used.
                Dim path As String = fileList(0)

                ' Load reads the file straight away, so Image already holds it on the next line.
                ' Any failure to load or scale is swallowed by the empty Catch.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' If the file cannot be read as an image, the exception goes to the empty Catch
                ' and the scaling steps below are skipped.
                CreatePictureBox1.Load(path)

                ' Scales the picture to a fixed 320 by 240 bitmap whatever its size or shape. A
                ' 640 by 480 photo is halved, while a 1000 by 500 one loses its 2 to 1 shape and
                ' becomes 4 to 3.
                Dim bmp As New Bitmap(CreatePictureBox1.Image, New Size(320, 240))

                ' Sets the bitmap's stored resolution to 320 dots per inch across and 240 down;
                ' its pixel size stays 320 by 240.
                bmp.SetResolution(320, 240)
                ' The full-size loaded image is kept here so it can be disposed once the scaled
                ' copy has replaced it.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp
                ' Disposing only after the swap means the picture box never shows a disposed
                ' image.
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
    ''' Fades the form from 90 percent opacity in steps of 10, pausing 100 ms at each step. It shows
    ''' 90, 80 and so on down to 10 percent; the counter then reaches 0, so the loop ends after nine
    ''' steps and about 0.9 seconds.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' Starting at 90 rather than 100 makes the first step visibly fainter.
            Dim mTransparencyPercentage As Integer = 90
            Do
                Me.Opacity = mTransparencyPercentage / 100
                Me.Refresh()
                ' Sleep runs on the thread that raised this event, so the form takes no input
                ' during the fade. Refresh repaints it before each pause, because messages are not
                ' processed while sleeping.
                Threading.Thread.Sleep(100)
                mTransparencyPercentage = mTransparencyPercentage - 10
            Loop Until mTransparencyPercentage < 10
            ' Opacity is a fraction from 0 to 1, so 100 is above the range; WinForms treats it as
            ' fully opaque.
            Me.Opacity = 100
            ' Timer1 fires its single tick after its interval and opens an address as described in
            ' Timer1_Tick.
            Timer1.Start()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' While the left button is down, the form moves by the cursor's offset from the grab point.
    ''' Example: grabbed at (10,10), the mouse moves to (15,12), so mDiff is (5,2). The form shifts
    ''' right 5 and down 2, and mPrevPos is set back to (10,10), where the cursor again sits
    ''' relative to the moved control.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Both positions are in the picture box's client coordinates, so mDiff is the movement
            ' since the last event.
            Dim mDiff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The cross cursor is set on the form and stays after the drag ends, because
                ' nothing in this class resets it.
                Me.Cursor = Cursors.Cross
                Me.Location = Location + mDiff
                mPrevPos = e.Location - mDiff
            Else
                ' Without the left button the position is only tracked, so at the moment of
                ' pressing, mPrevPos already holds the grab point.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The form's left edge X in screen coordinates from the last sync.
    ''' </summary>
    Dim alx As Integer
    ''' <summary>
    ''' The cursor's screen X from the last sync; clx minus alx is the cursor's distance from the
    ''' form's left edge.
    ''' </summary>
    Dim clx As Integer
    ''' <summary>
    ''' Sets the form width to the cursor's horizontal distance from the form's left edge, then
    ''' takes a new snapshot for the next tick. Example: with the form's left edge at 100 and the
    ''' cursor at 260, the width becomes 160; when the cursor moves to 300, the next tick gives 200.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            ' sync runs after the resize so the next tick sees the cursor's current place.
            ' Changing only Width leaves the left edge where it is, so alx stays the same during a
            ' drag.
            sync()

            ' With ResizeIFramesAll checked, the same width is copied to each listed form, so they
            ' all stay as wide as this one.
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
    ''' alxH and clxh are the form's top edge Y and the cursor's screen Y from the last sync2, used
    ''' for height the way alx and clx are used for width.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Dim down As Boolean = False
    ''' <summary>
    ''' Height counterpart of Timer2_Tick: the height becomes the cursor's vertical distance below
    ''' the form's top edge, and sync2 then refreshes the snapshot.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            sync2()

            ' With ResizeIFramesAll checked, each listed form gets the same height as this one.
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
    ''' Each tick grows or shrinks the four edge panels by 2 pixels: Panel1 and Panel3 in width,
    ''' Panel2 and Panel4 in height. If the panel is held for ten ticks, each one changes by 20
    ''' pixels.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try

            ' Without ResizeIFramesAll only this form's panels change. If both ResizeIFrameInc and
            ' ResizeIFrameReduc are checked, this block and the next cancel out in every tick.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then

                Panel1.Width = Panel1.Width + 2
                Panel2.Height = Panel2.Height + 2
                Panel3.Width = Panel3.Width + 2
                Panel4.Height = Panel4.Height + 2

            End If


            ' This is the shrinking case for this form's panels only, under the same
            ' ResizeIFramesAll condition.
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width = Panel1.Width - 2
                Panel2.Height = Panel2.Height - 2
                Panel3.Width = Panel3.Width - 2
                Panel4.Height = Panel4.Height - 2
            End If

            ' With ResizeIFramesAll checked, the 2-pixel shrink goes to Panel1 through Panel4 of
            ' each listed form as well as this one, reached through each form's Panel properties.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Dim ctrlReplace As Control = CreatePic1.Panel1
                ctrlReplace.Width = ctrlReplace.Width - 2
                Dim ctrlReplace1 As Control = CreatePic1.Panel2
                ctrlReplace1.Height = ctrlReplace1.Height - 2
                Dim ctrlReplace2 As Control = CreatePic1.Panel3
                ctrlReplace2.Width = ctrlReplace2.Width - 2
                Dim ctrlReplace3 As Control = CreatePic1.Panel4
                ctrlReplace3.Height = ctrlReplace3.Height - 2


                ' This form's own panels are in the list too, so all forms shrink together by the
                ' same amount.
                Dim ctrlReplace6 As Control = Panel1
                ctrlReplace6.Width = ctrlReplace6.Width - 2
                Dim ctrlReplace7 As Control = Panel2
                ctrlReplace7.Height = ctrlReplace7.Height - 2
                Dim ctrlReplace8 As Control = Panel3
                ctrlReplace8.Width = ctrlReplace8.Width - 2
                Dim ctrlReplace9 As Control = Panel4
                ctrlReplace9.Height = ctrlReplace9.Height - 2


                Dim ctrlReplace10 As Control = CreatePic3.Panel1
                ctrlReplace10.Width = ctrlReplace10.Width - 2
                Dim ctrlReplace11 As Control = CreatePic3.Panel2
                ctrlReplace11.Height = ctrlReplace11.Height - 2
                Dim ctrlReplace12 As Control = CreatePic3.Panel3
                ctrlReplace12.Width = ctrlReplace12.Width - 2
                Dim ctrlReplace13 As Control = CreatePic3.Panel4
                ctrlReplace13.Height = ctrlReplace13.Height - 2

                Dim ctrlReplace14 As Control = CreatePic4.Panel1
                ctrlReplace14.Width = ctrlReplace14.Width - 2
                Dim ctrlReplace15 As Control = CreatePic4.Panel2
                ctrlReplace15.Height = ctrlReplace15.Height - 2
                Dim ctrlReplace16 As Control = CreatePic4.Panel3
                ctrlReplace16.Width = ctrlReplace16.Width - 2
                Dim ctrlReplace17 As Control = CreatePic4.Panel4
                ctrlReplace17.Height = ctrlReplace17.Height - 2

                Dim ctrlReplace18 As Control = CreatePic5.Panel1
                ctrlReplace18.Width = ctrlReplace18.Width - 2
                Dim ctrlReplace19 As Control = CreatePic5.Panel2
                ctrlReplace19.Height = ctrlReplace19.Height - 2
                Dim ctrlReplace20 As Control = CreatePic5.Panel3
                ctrlReplace20.Width = ctrlReplace20.Width - 2
                Dim ctrlReplace21 As Control = CreatePic5.Panel4
                ctrlReplace21.Height = ctrlReplace21.Height - 2

                Dim ctrlReplace22 As Control = CreatePic6.Panel1
                ctrlReplace22.Width = ctrlReplace22.Width - 2
                Dim ctrlReplace23 As Control = CreatePic6.Panel2
                ctrlReplace23.Height = ctrlReplace23.Height - 2
                Dim ctrlReplace24 As Control = CreatePic6.Panel3
                ctrlReplace24.Width = ctrlReplace24.Width - 2
                Dim ctrlReplace25 As Control = CreatePic6.Panel4
                ctrlReplace25.Height = ctrlReplace25.Height - 2

                Dim ctrlReplace26 As Control = CreatePic7.Panel1
                ctrlReplace26.Width = ctrlReplace26.Width - 2
                Dim ctrlReplace27 As Control = CreatePic7.Panel2
                ctrlReplace27.Height = ctrlReplace27.Height - 2
                Dim ctrlReplace28 As Control = CreatePic7.Panel3
                ctrlReplace28.Width = ctrlReplace28.Width - 2
                Dim ctrlReplace29 As Control = CreatePic7.Panel4
                ctrlReplace29.Height = ctrlReplace29.Height - 2

                Dim ctrlReplace30 As Control = CreatePic8.Panel1
                ctrlReplace30.Width = ctrlReplace30.Width - 2
                Dim ctrlReplace31 As Control = CreatePic8.Panel2
                ctrlReplace31.Height = ctrlReplace31.Height - 2
                Dim ctrlReplace32 As Control = CreatePic8.Panel3
                ctrlReplace32.Width = ctrlReplace32.Width - 2
                Dim ctrlReplace33 As Control = CreatePic8.Panel4
                ctrlReplace33.Height = ctrlReplace33.Height - 2

                Dim ctrlReplace34 As Control = CreatePic9.Panel1
                ctrlReplace34.Width = ctrlReplace34.Width - 2
                Dim ctrlReplace35 As Control = CreatePic9.Panel2
                ctrlReplace35.Height = ctrlReplace35.Height - 2
                Dim ctrlReplace36 As Control = CreatePic9.Panel3
                ctrlReplace36.Width = ctrlReplace36.Width - 2
                Dim ctrlReplace37 As Control = CreatePic9.Panel4
                ctrlReplace37.Height = ctrlReplace37.Height - 2

                Dim ctrlReplace38 As Control = PLAYLISTCOLOR.Panel1
                ctrlReplace38.Width = ctrlReplace38.Width - 2
                Dim ctrlReplace39 As Control = PLAYLISTCOLOR.Panel2
                ctrlReplace39.Height = ctrlReplace39.Height - 2
                Dim ctrlReplace40 As Control = PLAYLISTCOLOR.Panel3
                ctrlReplace40.Width = ctrlReplace40.Width - 2
                Dim ctrlReplace41 As Control = PLAYLISTCOLOR.Panel4
                ctrlReplace41.Height = ctrlReplace41.Height - 2

                Dim ctrlReplace42 As Control = CreatePic11.Panel1
                ctrlReplace42.Width = ctrlReplace42.Width - 2
                Dim ctrlReplace43 As Control = CreatePic11.Panel2
                ctrlReplace43.Height = ctrlReplace43.Height - 2
                Dim ctrlReplace44 As Control = CreatePic11.Panel3
                ctrlReplace44.Width = ctrlReplace44.Width - 2
                Dim ctrlReplace45 As Control = CreatePic11.Panel4
                ctrlReplace45.Height = ctrlReplace45.Height - 2

                Dim ctrlReplace46 As Control = CreatePic12.Panel1
                ctrlReplace46.Width = ctrlReplace46.Width - 2
                Dim ctrlReplace47 As Control = CreatePic12.Panel2
                ctrlReplace47.Height = ctrlReplace47.Height - 2
                Dim ctrlReplace48 As Control = CreatePic12.Panel3
                ctrlReplace48.Width = ctrlReplace48.Width - 2
                Dim ctrlReplace49 As Control = CreatePic12.Panel4
                ctrlReplace49.Height = ctrlReplace49.Height - 2

                Dim ctrlReplace50 As Control = CreatePic13.Panel1
                ctrlReplace50.Width = ctrlReplace50.Width - 2
                Dim ctrlReplace51 As Control = CreatePic13.Panel2
                ctrlReplace51.Height = ctrlReplace51.Height - 2
                Dim ctrlReplace52 As Control = CreatePic13.Panel3
                ctrlReplace52.Width = ctrlReplace52.Width - 2
                Dim ctrlReplace53 As Control = CreatePic13.Panel4
                ctrlReplace53.Height = ctrlReplace53.Height - 2

                Dim ctrlReplace54 As Control = CreatePic14.Panel1
                ctrlReplace54.Width = ctrlReplace54.Width - 2
                Dim ctrlReplace55 As Control = CreatePic14.Panel2
                ctrlReplace55.Height = ctrlReplace55.Height - 2
                Dim ctrlReplace56 As Control = CreatePic14.Panel3
                ctrlReplace56.Width = ctrlReplace56.Width - 2
                Dim ctrlReplace57 As Control = CreatePic14.Panel4
                ctrlReplace57.Height = ctrlReplace57.Height - 2

                Dim ctrlReplace58 As Control = CreatePic15.Panel1
                ctrlReplace58.Width = ctrlReplace58.Width - 2
                Dim ctrlReplace59 As Control = CreatePic15.Panel2
                ctrlReplace59.Height = ctrlReplace59.Height - 2
                Dim ctrlReplace60 As Control = CreatePic15.Panel3
                ctrlReplace60.Width = ctrlReplace60.Width - 2
                Dim ctrlReplace61 As Control = CreatePic15.Panel4
                ctrlReplace61.Height = ctrlReplace61.Height - 2

                Dim ctrlReplace62 As Control = CreatePic16.Panel1
                ctrlReplace62.Width = ctrlReplace62.Width - 2
                Dim ctrlReplace63 As Control = CreatePic16.Panel2
                ctrlReplace63.Height = ctrlReplace63.Height - 2
                Dim ctrlReplace64 As Control = CreatePic16.Panel3
                ctrlReplace64.Width = ctrlReplace64.Width - 2
                Dim ctrlReplace65 As Control = CreatePic16.Panel4
                ctrlReplace65.Height = ctrlReplace65.Height - 2
            End If

            ' Growing counterpart of the block above. If Inc and Reduc are both checked together
            ' with ResizeIFramesAll, both blocks run and every panel ends the tick at its starting
            ' size.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                Dim ctrlReplace As Control = CreatePic1.Panel1
                ctrlReplace.Width = ctrlReplace.Width + 2
                Dim ctrlReplace1 As Control = CreatePic1.Panel2
                ctrlReplace1.Height = ctrlReplace1.Height + 2
                Dim ctrlReplace2 As Control = CreatePic1.Panel3
                ctrlReplace2.Width = ctrlReplace2.Width + 2
                Dim ctrlReplace3 As Control = CreatePic1.Panel4
                ctrlReplace3.Height = ctrlReplace3.Height + 2


                ' This form's own panels grow in step with the other forms.
                Dim ctrlReplace4 As Control = Panel1
                ctrlReplace4.Width = ctrlReplace4.Width + 2
                Dim ctrlReplace5 As Control = Panel2
                ctrlReplace5.Height = ctrlReplace5.Height + 2
                Dim ctrlReplace6 As Control = Panel3
                ctrlReplace6.Width = ctrlReplace6.Width + 2
                Dim ctrlReplace7 As Control = Panel4
                ctrlReplace7.Height = ctrlReplace7.Height + 2


                Dim ctrlReplace10 As Control = CreatePic3.Panel1
                ctrlReplace10.Width = ctrlReplace10.Width + 2
                Dim ctrlReplace11 As Control = CreatePic3.Panel2
                ctrlReplace11.Height = ctrlReplace11.Height + 2
                Dim ctrlReplace12 As Control = CreatePic3.Panel3
                ctrlReplace12.Width = ctrlReplace12.Width + 2
                Dim ctrlReplace13 As Control = CreatePic3.Panel4
                ctrlReplace13.Height = ctrlReplace13.Height + 2

                Dim ctrlReplace14 As Control = CreatePic4.Panel1
                ctrlReplace14.Width = ctrlReplace14.Width + 2
                Dim ctrlReplace15 As Control = CreatePic4.Panel2
                ctrlReplace15.Height = ctrlReplace15.Height + 2
                Dim ctrlReplace16 As Control = CreatePic4.Panel3
                ctrlReplace16.Width = ctrlReplace16.Width + 2
                Dim ctrlReplace17 As Control = CreatePic4.Panel4
                ctrlReplace17.Height = ctrlReplace17.Height + 2

                Dim ctrlReplace18 As Control = CreatePic5.Panel1
                ctrlReplace18.Width = ctrlReplace18.Width + 2
                Dim ctrlReplace19 As Control = CreatePic5.Panel2
                ctrlReplace19.Height = ctrlReplace19.Height + 2
                Dim ctrlReplace20 As Control = CreatePic5.Panel3
                ctrlReplace20.Width = ctrlReplace20.Width + 2
                Dim ctrlReplace21 As Control = CreatePic5.Panel4
                ctrlReplace21.Height = ctrlReplace21.Height + 2

                Dim ctrlReplace22 As Control = CreatePic6.Panel1
                ctrlReplace22.Width = ctrlReplace22.Width + 2
                Dim ctrlReplace23 As Control = CreatePic6.Panel2
                ctrlReplace23.Height = ctrlReplace23.Height + 2
                Dim ctrlReplace24 As Control = CreatePic6.Panel3
                ctrlReplace24.Width = ctrlReplace24.Width + 2
                Dim ctrlReplace25 As Control = CreatePic6.Panel4
                ctrlReplace25.Height = ctrlReplace25.Height + 2

                Dim ctrlReplace26 As Control = CreatePic7.Panel1
                ctrlReplace26.Width = ctrlReplace26.Width + 2
                Dim ctrlReplace27 As Control = CreatePic7.Panel2
                ctrlReplace27.Height = ctrlReplace27.Height + 2
                Dim ctrlReplace28 As Control = CreatePic7.Panel3
                ctrlReplace28.Width = ctrlReplace28.Width + 2
                Dim ctrlReplace29 As Control = CreatePic7.Panel4
                ctrlReplace29.Height = ctrlReplace29.Height + 2

                Dim ctrlReplace30 As Control = CreatePic8.Panel1
                ctrlReplace30.Width = ctrlReplace30.Width + 2
                Dim ctrlReplace31 As Control = CreatePic8.Panel2
                ctrlReplace31.Height = ctrlReplace31.Height + 2
                Dim ctrlReplace32 As Control = CreatePic8.Panel3
                ctrlReplace32.Width = ctrlReplace32.Width + 2
                Dim ctrlReplace33 As Control = CreatePic8.Panel4
                ctrlReplace33.Height = ctrlReplace33.Height + 2

                Dim ctrlReplace34 As Control = CreatePic9.Panel1
                ctrlReplace34.Width = ctrlReplace34.Width + 2
                Dim ctrlReplace35 As Control = CreatePic9.Panel2
                ctrlReplace35.Height = ctrlReplace35.Height + 2
                Dim ctrlReplace36 As Control = CreatePic9.Panel3
                ctrlReplace36.Width = ctrlReplace36.Width + 2
                Dim ctrlReplace37 As Control = CreatePic9.Panel4
                ctrlReplace37.Height = ctrlReplace37.Height + 2

                Dim ctrlReplace38 As Control = PLAYLISTCOLOR.Panel1
                ctrlReplace38.Width = ctrlReplace38.Width + 2
                Dim ctrlReplace39 As Control = PLAYLISTCOLOR.Panel2
                ctrlReplace39.Height = ctrlReplace39.Height + 2
                Dim ctrlReplace40 As Control = PLAYLISTCOLOR.Panel3
                ctrlReplace40.Width = ctrlReplace40.Width + 2
                Dim ctrlReplace41 As Control = PLAYLISTCOLOR.Panel4
                ctrlReplace41.Height = ctrlReplace41.Height + 2

                Dim ctrlReplace42 As Control = CreatePic11.Panel1
                ctrlReplace42.Width = ctrlReplace42.Width + 2
                Dim ctrlReplace43 As Control = CreatePic11.Panel2
                ctrlReplace43.Height = ctrlReplace43.Height + 2
                Dim ctrlReplace44 As Control = CreatePic11.Panel3
                ctrlReplace44.Width = ctrlReplace44.Width + 2
                Dim ctrlReplace45 As Control = CreatePic11.Panel4
                ctrlReplace45.Height = ctrlReplace45.Height + 2

                Dim ctrlReplace46 As Control = CreatePic12.Panel1
                ctrlReplace46.Width = ctrlReplace46.Width + 2
                Dim ctrlReplace47 As Control = CreatePic12.Panel2
                ctrlReplace47.Height = ctrlReplace47.Height + 2
                Dim ctrlReplace48 As Control = CreatePic12.Panel3
                ctrlReplace48.Width = ctrlReplace48.Width + 2
                Dim ctrlReplace49 As Control = CreatePic12.Panel4
                ctrlReplace49.Height = ctrlReplace49.Height + 2

                Dim ctrlReplace50 As Control = CreatePic13.Panel1
                ctrlReplace50.Width = ctrlReplace50.Width + 2
                Dim ctrlReplace51 As Control = CreatePic13.Panel2
                ctrlReplace51.Height = ctrlReplace51.Height + 2
                Dim ctrlReplace52 As Control = CreatePic13.Panel3
                ctrlReplace52.Width = ctrlReplace52.Width + 2
                Dim ctrlReplace53 As Control = CreatePic13.Panel4
                ctrlReplace53.Height = ctrlReplace53.Height + 2

                Dim ctrlReplace54 As Control = CreatePic14.Panel1
                ctrlReplace54.Width = ctrlReplace54.Width + 2
                Dim ctrlReplace55 As Control = CreatePic14.Panel2
                ctrlReplace55.Height = ctrlReplace55.Height + 2
                Dim ctrlReplace56 As Control = CreatePic14.Panel3
                ctrlReplace56.Width = ctrlReplace56.Width + 2
                Dim ctrlReplace57 As Control = CreatePic14.Panel4
                ctrlReplace57.Height = ctrlReplace57.Height + 2

                Dim ctrlReplace58 As Control = CreatePic15.Panel1
                ctrlReplace58.Width = ctrlReplace58.Width + 2
                Dim ctrlReplace59 As Control = CreatePic15.Panel2
                ctrlReplace59.Height = ctrlReplace59.Height + 2
                Dim ctrlReplace60 As Control = CreatePic15.Panel3
                ctrlReplace60.Width = ctrlReplace60.Width + 2
                Dim ctrlReplace61 As Control = CreatePic15.Panel4
                ctrlReplace61.Height = ctrlReplace61.Height + 2

                Dim ctrlReplace62 As Control = CreatePic16.Panel1
                ctrlReplace62.Width = ctrlReplace62.Width + 2
                Dim ctrlReplace63 As Control = CreatePic16.Panel2
                ctrlReplace63.Height = ctrlReplace63.Height + 2
                Dim ctrlReplace64 As Control = CreatePic16.Panel3
                ctrlReplace64.Width = ctrlReplace64.Width + 2
                Dim ctrlReplace65 As Control = CreatePic16.Panel4
                ctrlReplace65.Height = ctrlReplace65.Height + 2

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts the height resize when PopOutPicRbtn is checked, and the panel resize timer when
    ''' either panel option is checked; Panel2_MouseUp stops both.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try

            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then

                Timer3.Start()
                ' Timer3's tick is handled through the message loop, which this handler is
                ' holding, so sync2 always runs before the first tick and that tick already has a
                ' current snapshot.
                sync2()

            End If

            ' Calling Start on a running timer has no further effect, so having both panel options
            ' checked still runs Timer4 once.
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
    ''' Timer3 and Timer4 are stopped whatever option is checked now.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' Timer3 and Timer4 are stopped whatever option is checked now, so a change of option
            ' during a drag cannot leave a timer running.
            Timer3.Stop()
            ' A final snapshot leaves alxH and clxh matching the position at release.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If


            Timer4.Stop()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Width counterpart of Panel2_MouseDown, using Timer2 and sync.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then

                Timer2.Start()

                ' As in Panel2_MouseDown, sync runs before Timer2's first tick can be handled.
                sync()
            End If


            ' Either panel option starts Timer4; Timer4_Tick itself decides whether the panels
            ' grow or shrink.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try
            ' Stopping Timer2 here ends the width drag when the button is released over Panel1.
            Timer2.Stop()
            ' Unlike Panel2_MouseUp, the snapshot is retaken whatever PopOutPicRbtn shows.
            sync()


            Timer4.Stop()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Paints all four edge panels in one chosen colour.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If (ColorDialog1.ShowDialog() = DialogResult.Cancel) Then

                ' On Cancel the dialog is reset to its defaults, so its next opening starts from
                ' those rather than from the last colour picked.
                ColorDialog1.Reset()
            Else

                ' Background images are cleared first because an image would cover the BackColor.
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing

                ' All four panels get the same colour, so the frame looks uniform.
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag rule as the picture box, in Panel3's coordinates, without changing the cursor.
    ''' mPrevPos is shared with the other drag handlers, so it always holds the last position seen
    ''' by whichever control moved last.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim mDiff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Location + mDiff
                mPrevPos = e.Location - mDiff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag rule as the picture box, in Panel4's coordinates, without changing the cursor.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim mDiff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Location + mDiff
                mPrevPos = e.Location - mDiff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Snapshots the form's left X and the cursor's X for Timer2_Tick. Both are screen coordinates,
    ''' because a top-level form's Location and Cursor.Position both are.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Location.X
            clx = Cursor.Position.X
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Y counterpart of sync, used by Timer3_Tick. It is Public, so code outside this form can also
    ''' refresh the snapshot.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception

        End Try
    End Sub
End Class

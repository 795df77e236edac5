Option Compare Text

Imports System.Threading
Imports System.IO
Imports System.Net

''' <summary>
''' Borderless, topmost frame whose designer sets a Black TransparencyKey. CreatePictureBox1 shows
''' the face, and four thin panels form the border, all hidden at start. Panel1 (right) and Panel2
''' (bottom) resize the frame, Panel3 (left) and Panel4 (top) move it, and double-clicking Panel4
''' recolours them.
''' </summary>
Public Class CreatePic21
    ''' <summary>
    ''' Grab point for dragging, in the coordinates of whichever control last reported a mouse move.
    ''' CreatePictureBox1, Panel3 and Panel4 all share it.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    Private alx As Integer ' To get the Left Position before Moving
    Private clx As Integer 'Get the New Value of the Left Position with Mouse Moved
    Private alxH As Integer ' To get the Top Position before Moving
    Private clxh As Integer 'Get the New Value of the Top Position with Mouse Moved
    Dim down As Boolean = 0

    ''' <summary>
    ''' Runs once started and decides at random which online face to try. With no network the
    ''' built-in Me10 picture is restored. An empty text file also restores Me10. A failed request
    ''' leaves the current picture in place.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The designer sets 1000 ms, so the first tick comes about a second after Start and
            ' each later one 15 seconds apart. Setting the same value on every tick changes
            ' nothing.
            Timer1.Interval = 15000
            Dim vrFac As Integer
            Dim nRand As New Random(Guid.NewGuid().GetHashCode())
            Dim nNum As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 31) excludes the upper bound, so vrFac is 1 to 30. Each value picks which
            ' Facelink text and picture files to request; 17 of the 30 values check Facelink1.txt,
            ' so that face comes up most often.
            vrFac = nRand.Next(1, 31)
            ' The face shown before this tick, disposed after the rolls below if one replaced it.
            Dim oldImage As Image = CreatePictureBox1.Image
            If vrFac = 1 Then
                ' True when any interface other than loopback or tunnel is up. It says nothing
                ' about reaching the server; a connected machine that cannot reach it ends in the
                ' Catch below.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    ' The request and the download run on the UI thread, so the frame neither
                    ' repaints nor answers the mouse until they return.
                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        ' GetResponse throws a WebException for error statuses such as 404 and for
                        ' timeouts. The Catch below swallows it, and the frame keeps the picture
                        ' it already had rather than going back to Me10.
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            ' Only whether the body is empty matters; its text is never used. A body
                            ' of just spaces or a line break counts as non-empty and goes on to
                            ' download the picture.
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            ' An empty text body means there is no online face, so the built-in
                            ' picture is shown.
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            ' A Bitmap built from a stream keeps reading that stream for its whole
                            ' lifetime. The MemoryStream must therefore stay undisposed while the
                            ' picture is shown; wrapping it in Using would break later painting.
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    ' No network interface is up, so the built-in picture is shown.
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 2 Then
                ' Every branch from here repeats the steps of vrFac 1; only the Facelink number in
                ' the two addresses differs.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 3 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 2 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink2.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink2.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 4 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 5 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 2 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink2.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink2.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 6 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 3 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink3.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink3.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 7 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 8 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 9 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 4 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink4.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink4.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 10 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 3 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink3.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink3.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 11 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 12 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 5 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink5.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink5.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 13 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 14 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 15 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 4 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink4.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink4.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 16 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 17 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 18 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 7 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink7.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink7.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 19 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 20 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 5 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink5.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink5.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 21 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 8 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink8.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink8.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 22 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 23 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 24 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 9 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink9.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink9.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 25 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 6 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink6.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink6.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 26 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 27 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 10 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink10.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink10.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 28 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 29 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            ElseIf vrFac = 30 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Dim strLine As String

                    Try
                        ' Create a request to CHECK IF FACE IMAGE 1 EXIST for this copy of PELNELIA
                        Dim request As HttpWebRequest = WebRequest.Create("https://files.example/Facelinks/Facelink1.txt")
                        Using response As HttpWebResponse = request.GetResponse
                            Dim sr As New StreamReader(response.GetResponseStream)
                            strLine = sr.ReadToEnd
                        End Using
                        ' Check if the text-file containing the EXIST IMAGE FACE URL Header exist, otherwise use picture installed with PELNELIA
                        If (strLine.ToString() = "") Then
                            CreatePictureBox1.Image = My.Resources.Me10
                        Else
                            'FACE SEEM TO EXIST
                            Dim imageReceived As System.Drawing.Bitmap
                            imageReceived = New System.Drawing.Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://files.example/Facelinks/Facelink1.png")))
                            CreatePictureBox1.Image = imageReceived
                        End If
                    Catch ex As Exception
                    Finally
                    End Try
                Else
                    CreatePictureBox1.Image = My.Resources.Me10
                End If
            End If
            ' A face replaced on this tick, downloaded or built in, is disposed. The picture box's
            ' loading and error pictures are kept for later loads, so they are not disposed.
            If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.Image AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                oldImage.Dispose()
            End If
        Catch ex As Exception
            ' Reached only by exceptions outside the inner Try blocks, since those swallow every
            ' request and download failure. The timer then stays stopped until the frame is
            ' double-clicked.
            CreatePictureBox1.Image = My.Resources.Me10
            Timer1.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Only file drops get an effect. For anything else Effect stays None and DragDrop is not
    ''' raised.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePic21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Makes the window layered, which both the Opacity fade and the designer's Black
            ' TransparencyKey rely on. With that key, any area painted in exactly Color.Black
            ' shows what is behind the frame, including black pixels of a face.
            Me.AllowTransparency = True
            ' PictureBox does not offer AllowDrop in the designer, so it is set here; without it
            ' the drag events below never fire.
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the first dropped file, rescaled to 320 x 240 pixels.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                Dim FileList As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim FirstFile As String
                ' Only the first file is used. An empty list throws, and the Catch ignores it.
                FirstFile = FileList(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(FirstFile)
                Dim userImage As Bitmap
                ' Stretches to 320 x 240 whatever the source's aspect ratio; StretchImage on the
                ' box then scales it again to the frame size.
                userImage = New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                ' SetResolution sets dots per inch, 320 horizontally and 240 vertically. The pixel
                ' size comes from the Size on the line above.
                userImage.SetResolution(320, 240) 'picturebox resolutiion
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = userImage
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
    ''' Fades the frame out, shows Personal, restores full opacity and starts the face timer.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' i runs 90, 80 … 10: nine steps of 100 ms, a fade of about 0.9 s with the UI thread
            ' blocked. Refresh repaints inside the loop because Sleep keeps the message loop from
            ' doing so.
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = (i / 100)
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            ' Opacity is a fraction from 0 to 1, and values above 1 are clamped, so 100 gives full
            ' opacity.
            Me.Opacity = 100
            Personal.Show()
            ' Start has no effect on a running timer. After the outer Catch in Timer1_Tick has
            ' stopped it, this call restarts face changes.
            Timer1.Start()
        Catch ex As Exception
        End Try
    End Sub

    'My Image
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        ' Drags the whole frame by the picture. Positions are relative to CreatePictureBox1; the
        ' no-button branch resets mPrevPos on the first move over it, so a position stored by the
        ' border handlers does not carry over.
        Dim mCurPos As Point
        Dim mOffset As Size


        Try
            mCurPos = New Point(e.X, e.Y)
            mOffset = New Size
            mOffset.Width = mCurPos.X - mPrevPos.X
            mOffset.Height = mCurPos.Y - mPrevPos.Y

            ' A move without the left button only records the pointer, so a drag starts from where
            ' the button went down.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += mOffset
                ' Keeps the grab point fixed under the pointer. Example: grab at (10,10) and move
                ' 5 px right, so e.Location is (15,10) and the offset (5,0) moves the form 5 px.
                ' Storing (15,10) minus (5,0) leaves (10,10), which is where the pointer sits once
                ' the picture has moved under it. Storing e.Location instead would make the next
                ' event see an offset of (-5,0) and pull the form back.
                mPrevPos = e.Location - mOffset
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs while the right border (Panel1) is held with PopOutPicRbtn checked, and sets the width
    ''' from the pointer.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick

        Try
            ' Width runs from the form's left edge to the pointer. Example: alx 100 and clx 350
            ' give a width of 250. The values come from the previous sync call, so the size trails
            ' the pointer by one tick. Timer2 has no Interval in the designer, so it ticks at the
            ' 100 ms default.
            Me.Width = clx - alx
            ' Samples the pointer after resizing; the next tick applies this sample.
            sync()

            ' With ResizeIFramesAll checked, the listed frames get the same width. Only Width
            ' changes, so each keeps its own position; frames not named here keep their size.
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
    ''' Height counterpart of Timer2_Tick, run while the bottom border (Panel2) is held.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Example: alxH 200 and clxh 440 give a height of 240. The same one-tick lag as the
            ' width applies, since sync2 runs after the resize.
            Me.Height = clxh - alxH
            sync2()
            ' Same rule as for width: only Height of the listed frames changes.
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
    ''' Runs while a border is held with ResizeIFrameInc or ResizeIFrameReduc checked, and changes
    ''' border thickness by 2 px per tick. At the 100 ms default interval that is 20 px per second.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick

        Try
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then

                ' Panel1 and Panel3 are docked right and left, so their Width is the border
                ' thickness; Panel2 and Panel4 are docked bottom and top, so their Height is.
                Panel1.Width += 2 'my
                Panel2.Height += 2 'my
                Panel3.Width += 2 'my
                Panel4.Height += 2 'my
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then

                ' These panels have a MinimumSize of 5 px in the thin direction, so thinning stops
                ' at 5 px.
                Panel1.Width -= 2 'my
                Panel2.Height -= 2 'my
                Panel3.Width -= 2 'my
                Panel4.Height -= 2 'my
            End If

            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                CreatePic1.Panel1.Width -= 2 'my
                CreatePic1.Panel2.Height -= 2 'my
                CreatePic1.Panel3.Width -= 2 'my
                CreatePic1.Panel4.Height -= 2 'my
                Panel1.Width -= 2 'my
                Panel2.Height -= 2 'my
                Panel3.Width -= 2 'my
                Panel4.Height -= 2 'my
                CreatePic3.Panel1.Width -= 2 'my
                CreatePic3.Panel2.Height -= 2 'my
                CreatePic3.Panel3.Width -= 2 'my
                CreatePic3.Panel4.Height -= 2 'my
                CreatePic4.Panel1.Width -= 2 'my
                CreatePic4.Panel2.Height -= 2 'my
                CreatePic4.Panel3.Width -= 2 'my
                CreatePic4.Panel4.Height -= 2 'my
                CreatePic5.Panel1.Width -= 2 'my
                CreatePic5.Panel2.Height -= 2 'my
                CreatePic5.Panel3.Width -= 2 'my
                CreatePic5.Panel4.Height -= 2 'my
                CreatePic6.Panel1.Width -= 2 'my
                CreatePic6.Panel2.Height -= 2 'my
                CreatePic6.Panel3.Width -= 2 'my
                CreatePic6.Panel4.Height -= 2 'my
                CreatePic7.Panel1.Width -= 2 'my
                CreatePic7.Panel2.Height -= 2 'my
                CreatePic7.Panel3.Width -= 2 'my
                CreatePic7.Panel4.Height -= 2 'my
                CreatePic8.Panel1.Width -= 2 'my
                CreatePic8.Panel2.Height -= 2 'my
                CreatePic8.Panel3.Width -= 2 'my
                CreatePic8.Panel4.Height -= 2 'my
                CreatePic9.Panel1.Width -= 2 'my
                CreatePic9.Panel2.Height -= 2 'my
                CreatePic9.Panel3.Width -= 2 'my
                CreatePic9.Panel4.Height -= 2 'my
                PLAYLISTCOLOR.Panel1.Width -= 2 'my
                PLAYLISTCOLOR.Panel2.Height -= 2 'my
                PLAYLISTCOLOR.Panel3.Width -= 2 'my
                PLAYLISTCOLOR.Panel4.Height -= 2 'my
                CreatePic11.Panel1.Width -= 2 'my
                CreatePic11.Panel2.Height -= 2 'my
                CreatePic11.Panel3.Width -= 2 'my
                CreatePic11.Panel4.Height -= 2 'my
                CreatePic12.Panel1.Width -= 2 'my
                CreatePic12.Panel2.Height -= 2 'my
                CreatePic12.Panel3.Width -= 2 'my
                CreatePic12.Panel4.Height -= 2 'my
                CreatePic13.Panel1.Width -= 2 'my
                CreatePic13.Panel2.Height -= 2 'my
                CreatePic13.Panel3.Width -= 2 'my
                CreatePic13.Panel4.Height -= 2 'my
                CreatePic14.Panel1.Width -= 2 'my
                CreatePic14.Panel2.Height -= 2 'my
                CreatePic14.Panel3.Width -= 2 'my
                CreatePic14.Panel4.Height -= 2 'my
                CreatePic15.Panel1.Width -= 2 'my
                CreatePic15.Panel2.Height -= 2 'my
                CreatePic15.Panel3.Width -= 2 'my
                CreatePic15.Panel4.Height -= 2 'my
                CreatePic16.Panel1.Width -= 2 'my
                CreatePic16.Panel2.Height -= 2 'my
                CreatePic16.Panel3.Width -= 2 'my
                CreatePic16.Panel4.Height -= 2 'my

            End If

            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                CreatePic1.Panel1.Width += 2 'my
                CreatePic1.Panel2.Height += 2 'my
                CreatePic1.Panel3.Width += 2 'my
                CreatePic1.Panel4.Height += 2 'my
                Panel1.Width += 2 'my
                Panel2.Height += 2 'my
                Panel3.Width += 2 'my
                Panel4.Height += 2 'my
                CreatePic3.Panel1.Width += 2 'my
                CreatePic3.Panel2.Height += 2 'my
                CreatePic3.Panel3.Width += 2 'my
                CreatePic3.Panel4.Height += 2 'my
                CreatePic4.Panel1.Width += 2 'my
                CreatePic4.Panel2.Height += 2 'my
                CreatePic4.Panel3.Width += 2 'my
                CreatePic4.Panel4.Height += 2 'my
                CreatePic5.Panel1.Width += 2 'my
                CreatePic5.Panel2.Height += 2 'my
                CreatePic5.Panel3.Width += 2 'my
                CreatePic5.Panel4.Height += 2 'my
                CreatePic6.Panel1.Width += 2 'my
                CreatePic6.Panel2.Height += 2 'my
                CreatePic6.Panel3.Width += 2 'my
                CreatePic6.Panel4.Height += 2 'my
                CreatePic7.Panel1.Width += 2 'my
                CreatePic7.Panel2.Height += 2 'my
                CreatePic7.Panel3.Width += 2 'my
                CreatePic7.Panel4.Height += 2 'my
                CreatePic8.Panel1.Width += 2 'my
                CreatePic8.Panel2.Height += 2 'my
                CreatePic8.Panel3.Width += 2 'my
                CreatePic8.Panel4.Height += 2 'my
                CreatePic9.Panel1.Width += 2 'my
                CreatePic9.Panel2.Height += 2 'my
                CreatePic9.Panel3.Width += 2 'my
                CreatePic9.Panel4.Height += 2 'my
                PLAYLISTCOLOR.Panel1.Width += 2 'my
                PLAYLISTCOLOR.Panel2.Height += 2 'my
                PLAYLISTCOLOR.Panel3.Width += 2 'my
                PLAYLISTCOLOR.Panel4.Height += 2 'my
                CreatePic11.Panel1.Width += 2 'my
                CreatePic11.Panel2.Height += 2 'my
                CreatePic11.Panel3.Width += 2 'my
                CreatePic11.Panel4.Height += 2 'my
                CreatePic12.Panel1.Width += 2 'my
                CreatePic12.Panel2.Height += 2 'my
                CreatePic12.Panel3.Width += 2 'my
                CreatePic12.Panel4.Height += 2 'my
                CreatePic13.Panel1.Width += 2 'my
                CreatePic13.Panel2.Height += 2 'my
                CreatePic13.Panel3.Width += 2 'my
                CreatePic13.Panel4.Height += 2 'my
                CreatePic14.Panel1.Width += 2 'my
                CreatePic14.Panel2.Height += 2 'my
                CreatePic14.Panel3.Width += 2 'my
                CreatePic14.Panel4.Height += 2 'my
                CreatePic15.Panel1.Width += 2 'my
                CreatePic15.Panel2.Height += 2 'my
                CreatePic15.Panel3.Width += 2 'my
                CreatePic15.Panel4.Height += 2 'my
                CreatePic16.Panel1.Width += 2 'my
                CreatePic16.Panel2.Height += 2 'my
                CreatePic16.Panel3.Width += 2 'my
                CreatePic16.Panel4.Height += 2 'my
            End If

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Bottom border. While pressed it drives height resizing through Timer3, border thickness
    ''' through Timer4, or both, depending on the PictureFrameSizer options.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' Starting the timer before sync2 is fine. A Windows Forms timer ticks on this
                ' same thread, so no tick can run before sync2 has stored the start values.
                Timer3.Start() 'Height
                sync2()
            End If
            ' Timer4 keeps ticking until MouseUp stops it.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The control that got MouseDown captures the mouse, so this runs even when the button is
    ''' released outside the border strip.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Right border; the width counterpart of Panel2_MouseDown, driving Timer2.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start() 'width
                ' The tick cannot run before this returns, so sync stores the start values in
                ' time.
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch
        End Try
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            ' Timer2 stops whatever the options are.
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Recolours this frame's four borders.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' Cancel resets the dialog, whose colour goes back to Black, and leaves the borders as
            ' they are.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                GoTo no
            End If

            ' A background image is drawn over BackColor, so it is cleared for the chosen colour
            ' to show.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing

            ' Black matches the form's TransparencyKey, so choosing it makes the borders
            ' see-through.
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color
no:
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Left border drags the frame. It follows the same grab-point rule as
    ''' CreatePictureBox1_MouseMove, with positions relative to Panel3.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Dim mCurPos As Point
        Dim mOffset As Size


        Try
            mCurPos = New Point(e.X, e.Y)
            mOffset = New Size
            mOffset.Width = mCurPos.X - mPrevPos.X
            mOffset.Height = mCurPos.Y - mPrevPos.Y

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += mOffset
                mPrevPos = e.Location - mOffset
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Top border drags the frame, with positions relative to Panel4.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Dim mCurPos As Point
        Dim mOffset As Size


        Try
            mCurPos = New Point(e.X, e.Y)
            mOffset = New Size
            mOffset.Width = mCurPos.X - mPrevPos.X
            mOffset.Height = mCurPos.Y - mPrevPos.Y

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += mOffset
                mPrevPos = e.Location - mOffset
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Both values are screen coordinates, a top-level form's Location and Cursor.Position, so clx
    ''' - alx is the distance from the form's left edge to the pointer.
    ''' </summary>
    Private Sub sync()

        Try
            alx = Me.Location.X
            clx = Cursor.Position.X

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Vertical form of sync: clxh - alxH is the distance from the form's top edge to the pointer.
    ''' </summary>
    Sub sync2()

        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch

        End Try
    End Sub

End Class

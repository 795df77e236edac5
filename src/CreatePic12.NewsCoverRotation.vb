Option Compare Text

Imports System.Net
Imports System.IO
Imports System.Net.NetworkInformation

Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles each tick of Timer6. It draws a number and runs the matching branch. Every branch
    ''' follows one pattern. If a network interface is up, it downloads one pair of covers, scales
    ''' both to 320×240 and shows them in the two boxes. It then loads one message file into
    ''' RollingText. If no interface is up, it shows the built-in artwork in both boxes and the
    ''' literal name. Branch n always uses covers 2n-1 (left) and 2n (right) and message n. Every
    ''' exception is caught and discarded, so a tick never raises; any part that fails leaves the
    ''' screen as it was. The downloads and the request are synchronous. The handler does not return
    ''' until each has completed or failed.
    ''' </summary>
    Private Sub Timer6_Tick(sender As System.Object, e As System.EventArgs) Handles Timer6.Tick
        Try
            ' The interval is set before anything that can throw, so the 30-minute period holds
            ' even when every download in this tick fails. 1,800,000 ms = 30 × 60 × 1000. The
            ' first tick comes after whatever interval the timer already had; each later tick
            ' comes 30 minutes after the one before.
            Timer6.Interval = 1800000

            ' A new Random is created on each tick and seeded from a Guid.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            Dim num As Integer
            ' Random.Next excludes its upper bound, so Next(1, 31) gives num a value from 1
            ' through 30, each equally likely. A branch is reached only if its number is below the
            ' upper bound passed here.
            num = rnd.Next(1, 31)

            ' The branches differ only in their file numbers. Branch 1 reads covers 1 and 2 and
            ' message 1. In general, branch n reads covers 2n-1 and 2n and message n.
            If num = 1 Then

                ' This Try covers both downloads, the scaling, the assignments and the offline
                ' fallback. Anything thrown here is discarded and the tick ends. The headline
                ' request below has its own Try so that it can fail without undoing the pictures.
                Try
                    ' GetIsNetworkAvailable is true when any interface other than loopback or
                    ' tunnel is up. It says nothing about whether the content host answers. So the
                    ' built-in artwork is shown only when no interface is up at all. With an
                    ' interface up but the host unreachable, DownloadData throws, the Catch below
                    ' swallows it, and the previous pictures and headline stay.
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover1.jpg")))
                        ' Both covers are downloaded and decoded before either box changes. A
                        ' failure on the second download therefore leaves both boxes as they were.
                        ' A body GDI+ cannot decode makes the Bitmap constructor throw, with the
                        ' same result. The names cross over here: bmp1 (the odd-numbered cover)
                        ' becomes properBMP2 and goes to FrontLeftPic. bmp2 (the even-numbered
                        ' cover) becomes properBMP1 and goes to FrontRightPic.
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover2.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        ' The Bitmap(Image, Size) constructor stretches the source to exactly
                        ' 320×240 and does not keep the aspect ratio. For example, a 640×360 cover
                        ' is scaled by 320/640 = 1/2 across but by 240/360 = 2/3 down. The
                        ' SetResolution call after it changes only the stored DPI (320 horizontal,
                        ' 240 vertical), not the pixel count. FrontRightPic has already been given
                        ' its new image at this point. If building this copy throws, the new right
                        ' picture shows beside the old left one.
                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        ' The headline is fetched in its own Try, after both pictures are set. A
                        ' missing or unreadable message file, or a failed read, leaves the new
                        ' pictures in place and keeps whatever RollingText showed before.
                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            ' WebRequest.Create returns an HttpWebRequest for an https address,
                            ' which is why this CType cast holds for every message address here.
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg1.txt"), HttpWebRequest)
                            ' GetResponse throws a WebException for a non-success status such as
                            ' 404. So a missing message file lands in the Catch of this inner Try,
                            ' and the assignments below are skipped.
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                ' A StreamReader built without an encoding reads the body as UTF-8.
                                ' It switches encoding if the body starts with a byte order mark.
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                ' Option Compare Text governs this comparison, but only a body of
                                ' zero characters equals "". A body of only spaces or line breaks is
                                ' not empty and is shown as it is. An empty body falls back to the
                                ' same literal the offline path uses.
                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        ' This path is taken only when no interface is up. No request is made.
                        ' Both boxes get the same built-in artwork and RollingText gets the
                        ' literal name.
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2

                    End If
                Catch

                End Try
            ElseIf num = 2 Then

                ' Pair 2: cover 3 is loaded into bmp1 and shown on the left through properBMP2.
                ' Cover 4 is loaded into bmp2 and shown on the right through properBMP1. The
                ' headline is message 2. Order of steps and failure handling are the same as in
                ' pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover3.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover4.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg2.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2

                    End If

                Catch

                End Try


            ElseIf num = 3 Then
                ' Pair 3: cover 5 goes to FrontLeftPic through bmp1 and properBMP2. Cover 6 goes
                ' to FrontRightPic through bmp2 and properBMP1. The headline is message 3. A
                ' failed headline leaves these two covers in place.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover5.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover6.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg3.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2

                    End If
                Catch

                End Try


            ElseIf num = 4 Then
                ' Pair 4: cover 7 goes to the left box and cover 8 to the right, following the
                ' pattern of 2n-1 and 2n for n = 4. The headline is message 4. Steps and failure
                ' handling match pair 1.
                Try

                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover7.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover8.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg4.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2

                    End If
                Catch

                End Try

            ElseIf num = 5 Then
                ' Pair 5: cover 9 (bmp1, shown left) and cover 10 (bmp2, shown right), since 2 × 5
                ' - 1 = 9 and 2 × 5 = 10. The headline is message 5.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover9.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover10.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg5.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2

                    End If
                Catch

                End Try

            ElseIf num = 6 Then
                ' Pair 6: cover 11 goes to the left box and cover 12 to the right. The headline is
                ' message 6. Both covers are decoded before either box changes, as in pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover11.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover12.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg6.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If


                Catch

                End Try
            ElseIf num = 7 Then
                ' Pair 7: cover 13 goes to the left box and cover 14 to the right. The headline is
                ' message 7. The built-in artwork replaces both only when no interface is up.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover13.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover14.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg7.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If


                Catch

                End Try

            ElseIf num = 8 Then
                ' Pair 8: cover 15 goes to the left box and cover 16 to the right. The headline is
                ' message 8. The steps and the order of assignments match pair 1.
                Try

                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover15.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover16.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2


                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg8.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try
            ElseIf num = 9 Then
                ' Pair 9: cover 17 goes to the left box and cover 18 to the right. The headline is
                ' message 9, fetched only after both pictures are set.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover17.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover18.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2


                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg9.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 10 Then
                ' Pair 10: cover 19 goes to the left box and cover 20 to the right. The headline
                ' is message 10. A failed cover download leaves both boxes and the headline
                ' unchanged.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover19.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover20.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg10.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 11 Then
                ' Pair 11: cover 21 goes to the left box and cover 22 to the right. The headline
                ' is message 11. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover21.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover22.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2


                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg11.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 12 Then
                ' Pair 12: cover 23 goes to the left box and cover 24 to the right. The headline
                ' is message 12. Both are stretched to 320×240 regardless of their own
                ' proportions.
                Try

                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover23.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover24.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg12.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 13 Then
                ' Pair 13: cover 25 goes to the left box and cover 26 to the right. The headline
                ' is message 13. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover25.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover26.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg13.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 14 Then
                ' Pair 14: cover 27 goes to the left box and cover 28 to the right. The headline
                ' is message 14. An empty message body shows the literal name instead.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover27.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover28.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg14.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 15 Then
                ' Pair 15: cover 29 goes to the left box and cover 30 to the right. The headline
                ' is message 15. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover29.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover30.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg15.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 16 Then
                ' Pair 16: cover 31 goes to the left box and cover 32 to the right. The headline
                ' is message 16. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover31.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover32.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg16.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 17 Then
                ' Pair 17: cover 33 goes to the left box and cover 34 to the right. The headline
                ' is message 17. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover33.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover34.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg17.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 18 Then
                ' Pair 18: cover 35 goes to the left box and cover 36 to the right. The headline
                ' is message 18. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover35.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover36.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg18.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 19 Then
                ' Pair 19: cover 37 goes to the left box and cover 38 to the right. The headline
                ' is message 19. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then
                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover37.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover38.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg19.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString

                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try
            ElseIf num = 20 Then
                ' Pair 20: cover 39 goes to the left box and cover 40 to the right. The headline
                ' is message 20. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover39.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover40.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg20.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try
            ElseIf num = 21 Then
                ' Pair 21: cover 41 goes to the left box and cover 42 to the right. The headline
                ' is message 21. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover41.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover42.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg21.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 22 Then
                ' Pair 22: cover 43 goes to the left box and cover 44 to the right. The headline
                ' is message 22. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover43.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover44.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg22.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 23 Then
                ' Pair 23: cover 45 goes to the left box and cover 46 to the right. The headline
                ' is message 23. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover45.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover46.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg23.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 24 Then
                ' Pair 24: cover 47 goes to the left box and cover 48 to the right. The headline
                ' is message 24. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover47.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover48.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg24.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 25 Then
                ' Pair 25: cover 49 goes to the left box and cover 50 to the right. The headline
                ' is message 25. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover49.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover50.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg25.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 26 Then
                ' Pair 26: cover 51 goes to the left box and cover 52 to the right. The headline
                ' is message 26. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover51.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover52.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg26.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 27 Then
                ' Pair 27: cover 53 goes to the left box and cover 54 to the right. The headline
                ' is message 27. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover53.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover54.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg27.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 28 Then
                ' Pair 28: cover 55 goes to the left box and cover 56 to the right. The headline
                ' is message 28. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover55.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover56.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg28.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try


            ElseIf num = 29 Then
                ' Pair 29: cover 57 goes to the left box and cover 58 to the right. The headline
                ' is message 29. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover57.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover58.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg29.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try

            ElseIf num = 30 Then
                ' Pair 30: cover 59 goes to the left box and cover 60 to the right. The headline
                ' is message 30. Steps and failure handling match pair 1.
                Try
                    If NetworkInterface.GetIsNetworkAvailable() = True Then

                        Dim bmp1 As Bitmap
                        Dim bmp2 As Bitmap

                        'get the image of the webpage download. 
                        bmp1 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover59.jpg")))
                        bmp2 = New Bitmap(New IO.MemoryStream(New WebClient().DownloadData("https://content.example/PelneliaBrowse/PROMOPICS/PelneliaNewsCover60.jpg")))

                        'set the size to the object you want to set it
                        Dim properSize1 As New Size(320, 240)

                        'create a new bitmap with the image and size given (The size of image will be resize)
                        Dim properBMP1 As New Bitmap(bmp2, properSize1)

                        'set the resolution of the new image
                        properBMP1.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontRightPic.Image = properBMP1

                        Dim properBMP2 As New Bitmap(bmp1, properSize1)

                        'set the resolution of the new image
                        properBMP2.SetResolution(320.0F, 240.0F)

                        'set the new image to the PictureBox.Image property
                        FrontLeftPic.Image = properBMP2

                        Try
                            Dim readStream As IO.Stream
                            Dim reader As IO.StreamReader
                            Dim strTextFromFile As String
                            Dim myHttpWebRequest1 As HttpWebRequest = CType(WebRequest.Create("https://content.example/PelneliaBrowse/BODY/Messages/NewsPelneliaFrontMsg30.txt"), HttpWebRequest)
                            Using myHttpWebResponse1 As HttpWebResponse = CType(myHttpWebRequest1.GetResponse(), HttpWebResponse)
                                readStream = myHttpWebResponse1.GetResponseStream
                                reader = New IO.StreamReader(readStream)
                                strTextFromFile = reader.ReadToEnd

                                If strTextFromFile.ToString = "" Then
                                    RollingText.Text = "C  L  I  C"

                                Else
                                    RollingText.Text = strTextFromFile.ToString


                                End If
                                myHttpWebResponse1.Close()
                                readStream.Close()
                            End Using
                        Catch ex As Exception

                        End Try

                    Else
                        RollingText.Text = "C  L  I  C"

                        FrontLeftPic.Image = My.Resources.FinalArt2
                        FrontRightPic.Image = My.Resources.FinalArt2
                    End If
                Catch

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

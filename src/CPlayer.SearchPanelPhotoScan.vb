Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Fills each picture list whose SoptionP checkbox is checked, from 1 to 8 in order. Each
    ''' enabled list gets the same scan of the same four folders, and each block rescans the disk on
    ''' its own.
    ''' </summary>
    Public Sub photosearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles photosearch.Click

        ' One Try covers all eight blocks. Any exception ends the whole handler, so lists filled
        ' before it keep their items and later lists are skipped. The temp list may keep a partial
        ' scan until the next click clears it.
        Try

            ' Loop counter for lists 2 to 8.
            Dim i As Integer
            ' Loop counter for list 1.
            Dim b As Integer
            Dim picdirectory As String

            ' The temp list may still hold results from a run that an exception cut short.
            ' Clearing it here keeps those paths out of this run's lists.
            TransitionList.Items.Clear()

            ' Each enabled block collects its paths in the temp list, copies them to its picture
            ' list, and then empties the temp list. The next block must start from an empty temp
            ' list, or it would inherit these paths.
            If SoptionP1.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    ' The temp list is appended in folder order: Pictures, then Music, then
                    ' Desktop, then the download folder. That order becomes the order of the
                    ' picture list, so the first item shown comes from the first folder that holds
                    ' any matching file.
                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    ' The Desktop search includes all subfolders. Pictures in folders kept on the
                    ' Desktop are gathered too.
                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    ' The download folder is a fixed path. It is searched only when it exists,
                    ' so without it the list is still filled from the other folders and counted.
                    TransitionList.Items.Add(foundFile)

                Next
                End If

                'populate the collection object with the files found
                PictureListBox1.Items.Clear()
                For b = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once, and
                    ' the count label shows only this run's total.
                    PictureListBox1.Items.Add(TransitionList.Items.Item(b))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox1.Items.Count > 0 Then
                    PictureListBox1.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty1.Text = PictureListBox1.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If

            ' Same steps as list 1, feeding PictureListBox2 and PiclistboxLbQty2.
            If SoptionP2.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                End If



                'populate the collection object with the files found
                PictureListBox2.Items.Clear()
                For i = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once.
                    PictureListBox2.Items.Add(TransitionList.Items.Item(i))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox2.Items.Count > 0 Then
                    PictureListBox2.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty2.Text = PictureListBox2.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If

            ' Same steps as list 1, feeding PictureListBox3 and PiclistboxLbQty3.
            If SoptionP3.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                End If


                'populate the collection object with the files found
                PictureListBox3.Items.Clear()
                For i = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once.
                    PictureListBox3.Items.Add(TransitionList.Items.Item(i))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox3.Items.Count > 0 Then
                    PictureListBox3.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty3.Text = PictureListBox3.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If

            ' Same steps as list 1, feeding PictureListBox4 and PiclistboxLbQty4.
            If SoptionP4.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                End If

                'populate the collection object with the files found
                PictureListBox4.Items.Clear()
                For i = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once.
                    PictureListBox4.Items.Add(TransitionList.Items.Item(i))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox4.Items.Count > 0 Then
                    PictureListBox4.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty4.Text = PictureListBox4.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If

            ' Same steps as list 1, feeding PictureListBox5 and PiclistboxLbQty5.
            If SoptionP5.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                End If

                'populate the collection object with the files found
                PictureListBox5.Items.Clear()
                For i = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once.
                    PictureListBox5.Items.Add(TransitionList.Items.Item(i))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox5.Items.Count > 0 Then
                    PictureListBox5.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty5.Text = PictureListBox5.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If

            ' Same steps as list 1, feeding PictureListBox6 and PiclistboxLbQty6.
            If SoptionP6.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                End If

                'populate the collection object with the files found
                PictureListBox6.Items.Clear()
                For i = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once.
                    PictureListBox6.Items.Add(TransitionList.Items.Item(i))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox6.Items.Count > 0 Then
                    PictureListBox6.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty6.Text = PictureListBox6.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If

            ' Same steps as list 1, feeding PictureListBox7 and PiclistboxLbQty7.
            If SoptionP7.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                End If


                'populate the collection object with the files found
                PictureListBox7.Items.Clear()
                For i = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once.
                    PictureListBox7.Items.Add(TransitionList.Items.Item(i))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox7.Items.Count > 0 Then
                    PictureListBox7.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty7.Text = PictureListBox7.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If

            ' Same steps as list 1, feeding PictureListBox8 and PiclistboxLbQty8. It is the last
            ' block, so an exception here leaves lists 1 to 7 as already filled.
            If SoptionP8.CheckState = CheckState.Checked Then

                'search mypictures folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyPictures, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search mymusic folder for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'search desktop for pics
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                'point to the latest photos folder in download location
                picdirectory = "C:\CmPictures"
                'search latest photo downloads folder for pics
                If My.Computer.FileSystem.DirectoryExists(picdirectory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
                picdirectory, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, _
                "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                    TransitionList.Items.Add(foundFile)

                Next
                End If


                'populate the collection object with the files found
                PictureListBox8.Items.Clear()
                For i = 0 To TransitionList.Items.Count - 1
                    ' The list is emptied first, so a second click shows the same paths once.
                    PictureListBox8.Items.Add(TransitionList.Items.Item(i))
                Next

                'set the starting pic on the selector to the first one in the list
                If PictureListBox8.Items.Count > 0 Then
                    PictureListBox8.SelectedIndex = "0"
                End If
                'display the quantity of transitions available
                PiclistboxLbQty8.Text = PictureListBox8.Items.Count
                'clear the temp playlist
                TransitionList.Items.Clear()

            End If
        Catch ex As Exception

        End Try


    End Sub


End Class

' Option Compare Text makes every string comparison in this file, such as the empty-box tests,
' ignore case. The file holds the instant search handlers of the CPlayer form. Seven picture
' searches each scan one picture list box for the text typed in InstPictBox. Seven index searches
' each jump to a 1-based position typed in InstIndexBox within one ChordsDJList. The handlers
' share their input and output controls, so PictureFound, InstantPicBox, IndexTransitSaver and
' CurrentIndex2 show the result of whichever search ran last. Each search reports its outcome in a
' bilingual MsgBox, and any failure in its Try block ends in a message rather than propagating.
' The remaining handlers show or hide form panels and copy label text into date and time boxes.
Option Compare Text
Imports System.Runtime.InteropServices
Imports WMPLib
Imports ShockwaveFlash
Imports AxShockwaveFlashObjects
Imports Microsoft.Win32
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the PictureListBox10 entry whose text contains InstPictBox's text, puts it in
    ''' PictureFound and hands it to InstantPicBox and CreatePic2's CreatePictureBox1 as an image
    ''' location. Every match moves the selection, so with several matches the last one in list
    ''' order wins. For example, searching "sun" in "sunrise", "beach", "sunset" ends on index 2,
    ''' "sunset".
    ''' </summary>
    Public Sub picturesearchbtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn2.Click

        Try

            ' The string "-1" is converted to the integer -1, which clears any earlier selection
            ' so that a search with no match leaves nothing selected for the final check.
            PictureListBox10.SelectedIndex = "-1"
            ' On an empty list the loop body never runs, and the handler goes straight to the
            ' no-match message.
            For i = 0 To (PictureListBox10.Items.Count) - 1

                ' An item that cannot convert to String throws and ends in the Catch message. With
                ' duplicate names, position i below is the copy being scanned.
                Dim Tempsongtitle2 As String = PictureListBox10.Items(i)
                ' InStr returns the 1-based position of the search text or 0, and any non-zero
                ' result counts as True. Case is ignored twice: both sides are lowercased and
                ' CompareMethod.Text is passed too. An empty search box makes InStr return its
                ' start position for every non-empty item, so the last such item ends up selected.
                If InStr(Tempsongtitle2.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) Then
                    ' added ... here lowercase and compare
                    PictureListBox10.SelectedIndex = i

                End If
                ' These three assignments run on every pass, not only on a match, so they always
                ' mirror the current selection. After the loop they hold the last match, or
                ' Nothing when no item matched.
                PictureFound.Text = PictureListBox10.SelectedItem

                ' List entries are used directly as ImageLocation values, so each item's text is
                ' treated as a file path or URL for both picture boxes.
                CreatePic2.CreatePictureBox1.ImageLocation = PictureListBox10.SelectedItem
                InstantPicBox.ImageLocation = PictureListBox10.SelectedItem
            Next

            ' Both conditions are needed for a found result. The empty-box test keeps the
            ' match-everything case from being reported as found even though a selection survives.
            If (InstPictBox.Text <> "") AndAlso (PictureListBox10.SelectedIndex <> -1) Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            ' Reached when an item cannot be read as a String or an assignment throws. The same
            ' text is shown whatever the cause.
            MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) & Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Runs the same search as picturesearchbtn2_Click over PictureListBox11 and feeds CreatePic3's
    ''' picture box. It overwrites the shared PictureFound and InstantPicBox.
    ''' </summary>
    Public Sub picturesearchbtn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn3.Click

        Try

            PictureListBox11.SelectedIndex = "-1"
            For i = 0 To (PictureListBox11.Items.Count) - 1

                Dim Tempsongtitle3 As String = PictureListBox11.Items(i)
                ' Last-match-wins applies here too, because each hit reassigns SelectedIndex and
                ' earlier hits are not kept.
                If InStr(Tempsongtitle3.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) Then
                    ' added ... here lowercase and compare
                    PictureListBox11.SelectedIndex = i

                End If
                ' With no match so far, SelectedItem is Nothing, so the label and both image
                ' locations are set from Nothing on those passes.
                PictureFound.Text = PictureListBox11.SelectedItem

                CreatePic3.CreatePictureBox1.ImageLocation = PictureListBox11.SelectedItem
                InstantPicBox.ImageLocation = PictureListBox11.SelectedItem
            Next

            If (InstPictBox.Text <> "") AndAlso (PictureListBox11.SelectedIndex <> -1) Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) & Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same search over PictureListBox12, feeding CreatePic4.
    ''' </summary>
    Public Sub picturesearchbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn4.Click

        Try

            PictureListBox12.SelectedIndex = "-1"
            For i = 0 To (PictureListBox12.Items.Count) - 1

                Dim Tempsongtitle4 As String = PictureListBox12.Items(i)
                If InStr(Tempsongtitle4.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) Then
                    ' added ... here lowercase and compare
                    PictureListBox12.SelectedIndex = i

                End If
                PictureFound.Text = PictureListBox12.SelectedItem

                CreatePic4.CreatePictureBox1.ImageLocation = PictureListBox12.SelectedItem
                InstantPicBox.ImageLocation = PictureListBox12.SelectedItem
            Next

            ' The list must already be loaded; an empty list skips the loop and lands here with
            ' SelectedIndex still -1.
            If (InstPictBox.Text <> "") AndAlso (PictureListBox12.SelectedIndex <> -1) Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) & Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same search over PictureListBox13, feeding CreatePic5.
    ''' </summary>
    Public Sub picturesearchbtn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn5.Click

        Try

            PictureListBox13.SelectedIndex = "-1"
            For i = 0 To (PictureListBox13.Items.Count) - 1

                Dim Tempsongtitle5 As String = PictureListBox13.Items(i)
                ' A search text longer than an item simply yields 0 for that item, so it is
                ' skipped without error.
                If InStr(Tempsongtitle5.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) Then
                    ' added ... here lowercase and compare
                    PictureListBox13.SelectedIndex = i

                End If
                PictureFound.Text = PictureListBox13.SelectedItem

                CreatePic5.CreatePictureBox1.ImageLocation = PictureListBox13.SelectedItem
                InstantPicBox.ImageLocation = PictureListBox13.SelectedItem
            Next

            If (InstPictBox.Text <> "") AndAlso (PictureListBox13.SelectedIndex <> -1) Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) & Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same search over PictureListBox14, feeding CreatePic6.
    ''' </summary>
    Public Sub picturesearchbtn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn6.Click

        Try

            PictureListBox14.SelectedIndex = "-1"
            For i = 0 To (PictureListBox14.Items.Count) - 1

                Dim Tempsongtitle6 As String = PictureListBox14.Items(i)
                If InStr(Tempsongtitle6.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) Then
                    ' added ... here lowercase and compare
                    PictureListBox14.SelectedIndex = i

                End If
                PictureFound.Text = PictureListBox14.SelectedItem

                CreatePic6.CreatePictureBox1.ImageLocation = PictureListBox14.SelectedItem
                InstantPicBox.ImageLocation = PictureListBox14.SelectedItem
            Next

            If (InstPictBox.Text <> "") AndAlso (PictureListBox14.SelectedIndex <> -1) Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) & Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same search over PictureListBox15, feeding CreatePic7.
    ''' </summary>
    Public Sub picturesearchbtn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn7.Click

        Try

            PictureListBox15.SelectedIndex = "-1"
            For i = 0 To (PictureListBox15.Items.Count) - 1

                Dim Tempsongtitle7 As String = PictureListBox15.Items(i)
                If InStr(Tempsongtitle7.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) Then
                    ' added ... here lowercase and compare
                    PictureListBox15.SelectedIndex = i

                End If
                PictureFound.Text = PictureListBox15.SelectedItem

                CreatePic7.CreatePictureBox1.ImageLocation = PictureListBox15.SelectedItem
                InstantPicBox.ImageLocation = PictureListBox15.SelectedItem
            Next

            If (InstPictBox.Text <> "") AndAlso (PictureListBox15.SelectedIndex <> -1) Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) & Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same search over PictureListBox16, feeding CreatePic8. It is the last of the seven picture
    ''' searches that share InstPictBox.
    ''' </summary>
    Public Sub picturesearchbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn8.Click

        Try

            PictureListBox16.SelectedIndex = "-1"
            For i = 0 To (PictureListBox16.Items.Count) - 1

                Dim Tempsongtitle8 As String = PictureListBox16.Items(i)
                If InStr(Tempsongtitle8.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) Then
                    ' added ... here lowercase and compare
                    PictureListBox16.SelectedIndex = i

                End If
                PictureFound.Text = PictureListBox16.SelectedItem

                CreatePic8.CreatePictureBox1.ImageLocation = PictureListBox16.SelectedItem
                InstantPicBox.ImageLocation = PictureListBox16.SelectedItem
            Next

            If (InstPictBox.Text <> "") AndAlso (PictureListBox16.SelectedIndex <> -1) Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) & Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Jumps to the 1-based entry number typed in InstIndexBox within ChordsDJList2. It copies that
    ''' entry to IndexTransitSaver and CurrentIndex2. Any failure shows the no-match message.
    ''' </summary>
    Public Sub indexsearchbtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn2.Click

        Try

            ' Resetting to 0 before adding makes the result absolute: typing 5 gives 0 + 5 - 1 =
            ' index 4. On an empty list this line throws into the no-match message.
            ChordsDJList2.SelectedIndex = "0"
            ' CInt throws on empty or non-numeric text and rounds a decimal to the nearest
            ' integer, so "3.6" becomes 4 and selects index 3. A number past the last entry makes
            ' the SelectedIndex setter throw. Both cases end in the Catch message.
            ChordsDJList2.SelectedIndex += CInt(InstIndexBox.Text) - 1
            ' Both boxes receive the same entry, so after a successful jump IndexTransitSaver and
            ' CurrentIndex2 hold equal text.
            IndexTransitSaver.Text = ChordsDJList2.SelectedItem
            CurrentIndex2.Text = ChordsDJList2.SelectedItem
            If (InstIndexBox.Text <> "") Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            ' Covers every failure above: an empty list, an empty or non-numeric box, or a number
            ' past the end of the list.
            MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Performs the same jump as indexsearchbtn2_Click over ChordsDJList3. It still writes
    ''' CurrentIndex2, as every index search here does, so that box shows the latest jump from any
    ''' of the seven lists.
    ''' </summary>
    Public Sub indexsearchbtn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn3.Click

        Try

            ChordsDJList3.SelectedIndex = "0"
            ' The jump is counted from index 0 each time, never from the previous selection,
            ' because the line above resets it.
            ChordsDJList3.SelectedIndex += CInt(InstIndexBox.Text) - 1
            IndexTransitSaver.Text = ChordsDJList3.SelectedItem
            CurrentIndex2.Text = ChordsDJList3.SelectedItem
            If (InstIndexBox.Text <> "") Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same jump over ChordsDJList4, using the shared InstIndexBox value.
    ''' </summary>
    Public Sub indexsearchbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn4.Click

        Try

            ChordsDJList4.SelectedIndex = "0"
            ChordsDJList4.SelectedIndex += CInt(InstIndexBox.Text) - 1
            IndexTransitSaver.Text = ChordsDJList4.SelectedItem
            CurrentIndex2.Text = ChordsDJList4.SelectedItem
            If (InstIndexBox.Text <> "") Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same jump over ChordsDJList5.
    ''' </summary>
    Public Sub indexsearchbtn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn5.Click

        Try

            ChordsDJList5.SelectedIndex = "0"
            ' Typing 1 gives 0 + 1 - 1 = 0, the first entry. Each list keeps its own selection, so
            ' jumping in one list leaves the others' selections as they were.
            ChordsDJList5.SelectedIndex += CInt(InstIndexBox.Text) - 1
            IndexTransitSaver.Text = ChordsDJList5.SelectedItem
            CurrentIndex2.Text = ChordsDJList5.SelectedItem
            If (InstIndexBox.Text <> "") Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same jump over ChordsDJList6.
    ''' </summary>
    Public Sub indexsearchbtn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn6.Click

        Try

            ChordsDJList6.SelectedIndex = "0"
            ChordsDJList6.SelectedIndex += CInt(InstIndexBox.Text) - 1
            IndexTransitSaver.Text = ChordsDJList6.SelectedItem
            CurrentIndex2.Text = ChordsDJList6.SelectedItem
            If (InstIndexBox.Text <> "") Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same jump over ChordsDJList7.
    ''' </summary>
    Public Sub indexsearchbtn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn7.Click

        Try

            ChordsDJList7.SelectedIndex = "0"
            ChordsDJList7.SelectedIndex += CInt(InstIndexBox.Text) - 1
            IndexTransitSaver.Text = ChordsDJList7.SelectedItem
            CurrentIndex2.Text = ChordsDJList7.SelectedItem
            If (InstIndexBox.Text <> "") Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same jump over ChordsDJList8, the last of the seven index searches that share InstIndexBox
    ''' and the two output boxes.
    ''' </summary>
    Public Sub indexsearchbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn8.Click

        Try

            ChordsDJList8.SelectedIndex = "0"
            ChordsDJList8.SelectedIndex += CInt(InstIndexBox.Text) - 1
            IndexTransitSaver.Text = ChordsDJList8.SelectedItem
            CurrentIndex2.Text = ChordsDJList8.SelectedItem
            If (InstIndexBox.Text <> "") Then

                MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")

            Else

                MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

            End If

        Catch

            MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Opens the options area by giving the panel a fixed 868 by 605 size and then making it and
    ''' four of its groups visible. It has no Handles clause, so a click reaches it only through
    ''' AddHandler or a direct call.
    ''' </summary>
    Public Sub OptionsFill1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Any exception is swallowed with no message, and the steps after the failing one do not
        ' run.
        Try

            ' A panel collapsed to 0 by 0, as TIClosebtn_Click does to PictureHoverPanel, would
            ' show nothing when made visible, so the size is set before Visible.
            OptionsFillOptionsPanel.Size = New Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            emailbox1.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Runs on TIClosebtn2 clicks. It both hides the panel and collapses it to zero size, so code
    ''' that later shows it must also restore a size before the panel is seen.
    ''' </summary>
    Public Sub TIClosebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIClosebtn2.Click

        Try

            ' Visible is cleared before the resize, so the panel never appears shrinking on
            ' screen.
            PictureHoverPanel.Visible = False
            PictureHoverPanel.Size = New Size(0, 0)

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Copies whatever text DaTeLabel shows at click time into TAdateBox1, with no parsing or
    ''' validation of the value.
    ''' </summary>
    Public Sub TAinstdatePutter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAinstdatePutter1.Click

        Try


            ' A plain text copy: the box keeps its own text afterwards and does not follow later
            ' changes to the label.
            TAdateBox1.Text = DaTeLabel.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Time counterpart for the first entry: copies STimeLabel's current text into TAtimeBox1.
    ''' </summary>
    Public Sub TAinstTimePutter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAinstTimePutter1.Click

        Try

            TAtimeBox1.Text = STimeLabel.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same date copy for the second entry, into TAdateBox2.
    ''' </summary>
    Public Sub TAinstdatePutter2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAinstdatePutter2.Click

        Try

            TAdateBox2.Text = DaTeLabel.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same date copy for the third entry, into TAdateBox3. Among these handlers only the first
    ''' entry has a time putter.
    ''' </summary>
    Public Sub TAinstdatePutter3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAinstdatePutter3.Click

        Try

            TAdateBox3.Text = DaTeLabel.Text

        Catch

        End Try

    End Sub

End Class

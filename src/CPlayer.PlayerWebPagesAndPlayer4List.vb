' Handles clicks on CPlayer's form for the picture search, the eight web-page slots, and player
' lists four and five. The picture search fills ChordsDJList1 with image paths from several
' folders. The web-page handlers turn ViewWebBrwN on, turn GotoWebPageN off and hide the matching
' cmplayerN. The list-four handlers add or remove paths in ChordsDJList4 and keep its counter
' labels (trackPlayer4Notplay, trackPlayer4, TCount4) in step with its item count. The last
' handler starts player five on the selected entry. Option Compare Text makes every = string test
' below ignore case, including the settings checks and the empty-selection test.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Public Sub HideFrontPic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPicfiles1.Click
        ' All four folders are scanned inside one Try. If any GetFiles call throws, for example
        ' when C:\CmPictures does not exist, the remaining folders are skipped, the paths already
        ' added stay in the list, and the message shows the exception text.
        Try

            Dim sFileinC, sFile, sFileC, sFileD, sAbSL As String
            ChordsDJList1.Items.Clear()
            ' SearchAllSubDirectories walks every nested folder, and the scan runs inside the
            ' click handler, so a large tree holds up the form until it finishes.
            For Each sFile In My.Computer.FileSystem.GetFiles _
                                        (My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, _
                                            "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ' The list is cleared before the scan, so each click shows only the paths found
                ' this time.
                ChordsDJList1.Items.Add(sFile)
            Next

            ' Paths are appended in folder order: Pictures, then Music, then Desktop, then the
            ' fixed folder.
            For Each sFileC In My.Computer.FileSystem.GetFiles _
                                        (My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, _
                                            "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList1.Items.Add(sFileC)
            Next
            For Each sFileD In My.Computer.FileSystem.GetFiles _
                                             (My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, _
                                                 "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList1.Items.Add(sFileD)
            Next


            ' This is a fixed absolute folder, not a per-user special folder, and it is scanned
            ' last.
            sAbSL = "C:\CmPictures"

            For Each sFileinC In My.Computer.FileSystem.GetFiles _
                                                 (sAbSL, FileIO.SearchOption.SearchAllSubDirectories, _
                                                     "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList1.Items.Add(sFileinC)
            Next

        Catch Ex As Exception
            ' The message is shown in English and Spanish, like the other prompts in this file.
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & Ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    Public Sub GotoP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GotoWebPage1.Click
        ' The empty Catch swallows any exception, leaving the controls in whatever state they had
        ' reached.
        Try
            ' Because of Option Compare Text, "active" in any case matches here. This test picks
            ' which helper closes the web view, weboffSet1 or WebOff.
            If My.Settings.ConfPlayView2 = "Active" Then
                weboffSet1()

                ' Both outcomes of the webdjbrow1 test set the buttons the same way. Whatever the
                ' saved value, ViewWebBrw1 ends enabled and GotoWebPage1 disabled.
                If My.Settings.webdjbrow1 = vbNullString Then
                    Me.ViewWebBrw1.Enabled = True
                    Me.GotoWebPage1.Enabled = False
                Else
                    Me.ViewWebBrw1.Enabled = True
                    Me.GotoWebPage1.Enabled = False
                End If

                cmplayer1.Visible = False

            Else
                WebOff()
                If My.Settings.webdjbrow1 = vbNullString Then
                    Me.ViewWebBrw1.Enabled = True
                    Me.GotoWebPage1.Enabled = False
                Else
                    Me.ViewWebBrw1.Enabled = True
                    Me.GotoWebPage1.Enabled = False
                End If

                cmplayer1.Visible = False

            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Reverses the slot-one view by showing the player and list again and hiding viewlinecontrolA.
    ''' It leaves ViewWebBrw1 and GotoWebPage1 as they are.
    ''' </summary>
    Public Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideWebPgBrw1.Click
        Try
            cmplayer1.Visible = True
            ChordsDJList1.Visible = True
            viewlinecontrolA.Visible = False
        Catch
        End Try

    End Sub

    Public Sub PicContrlsIconPno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadAllWebPages.Click
        Try
            ' Each of the eight slots sits in its own Try, so an exception in one slot still lets
            ' the later slots run.
            Try
                If My.Settings.webdjbrow1 = vbNullString Then
                    Me.ViewWebBrw1.Enabled = True
                    Me.GotoWebPage1.Enabled = False
                Else
                    Me.ViewWebBrw1.Enabled = True
                    Me.GotoWebPage1.Enabled = False
                End If

                cmplayer1.Visible = False

            Catch
            End Try

            'view-pages-2
            Try

                ' As in slot one, both branches give the same button state. Slots two to eight
                ' follow the same pattern with the controls numbered to match.
                If My.Settings.webdjbrow2 = vbNullString Then
                    Me.ViewWebBrw2.Enabled = True
                    Me.GotoWebPage2.Enabled = False
                Else
                    Me.ViewWebBrw2.Enabled = True
                    Me.GotoWebPage2.Enabled = False
                End If
                Me.cmplayer2.Visible = False
            Catch
            End Try

            'view-pages-3
            Try

                If My.Settings.webdjbrow3 = vbNullString Then
                    Me.ViewWebBrw3.Enabled = True
                    Me.GotoWebPage3.Enabled = False
                Else
                    Me.ViewWebBrw3.Enabled = True
                    Me.GotoWebPage3.Enabled = False
                End If
                Me.cmplayer3.Visible = False
            Catch
            End Try

            'view-pages-4
            Try

                If My.Settings.webdjbrow4 = vbNullString Then
                    Me.ViewWebBrw4.Enabled = True
                    Me.GotoWebPage4.Enabled = False
                Else
                    Me.ViewWebBrw4.Enabled = True
                    Me.GotoWebPage4.Enabled = False
                End If
                Me.cmplayer4.Visible = False
            Catch
            End Try

            'view-pages-5
            Try

                If My.Settings.webdjbrow5 = vbNullString Then
                    Me.ViewWebBrw5.Enabled = True
                    Me.GotoWebPage5.Enabled = False
                Else
                    Me.ViewWebBrw5.Enabled = True
                    Me.GotoWebPage5.Enabled = False
                End If
                Me.cmplayer5.Visible = False
            Catch
            End Try

            'view-pages-6
            Try

                If My.Settings.webdjbrow6 = vbNullString Then
                    Me.ViewWebBrw6.Enabled = True
                    Me.GotoWebPage6.Enabled = False
                Else
                    Me.ViewWebBrw6.Enabled = True
                    Me.GotoWebPage6.Enabled = False
                End If
                Me.cmplayer6.Visible = False
            Catch
            End Try

            'view-pages-7
            Try

                If My.Settings.webdjbrow7 = vbNullString Then
                    Me.ViewWebBrw7.Enabled = True
                    Me.GotoWebPage7.Enabled = False
                Else
                    Me.ViewWebBrw7.Enabled = True
                    Me.GotoWebPage7.Enabled = False
                End If
                Me.cmplayer7.Visible = False
            Catch
            End Try

            'view-pages-8
            Try

                If My.Settings.webdjbrow8 = vbNullString Then
                    Me.ViewWebBrw8.Enabled = True
                    Me.GotoWebPage8.Enabled = False
                Else
                    Me.ViewWebBrw8.Enabled = True
                    Me.GotoWebPage8.Enabled = False
                End If
                Me.cmplayer8.Visible = False
            Catch
            End Try

        Catch
        End Try

    End Sub


    Public Sub SeleclistPno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Selectlist4.Click
        Try

            ' An empty list takes the first branch, which sets the counters from scratch. A
            ' non-empty list takes the second branch, which adds only the new batch to the
            ' existing counts.
            If ChordsDJList4.Items.Count = 0 Then
                Try
                    ' Multiselect is set before every ShowDialog because Reset on cancel returns
                    ' it to its default.
                    OpenFileDialog4.Multiselect = True
                    Dim SelectDialog As DialogResult = OpenFileDialog4.ShowDialog()
                    Dim sFilea As String
                    ' Any result other than Cancel is treated as a confirmed pick.
                    If Not SelectDialog = Windows.Forms.DialogResult.Cancel Then
                        For Each sFilea In OpenFileDialog4.FileNames

                            ChordsDJList4.Items.Add(sFilea)

                        Next

                        ' On a fresh list, not-played and total both equal the item count, while
                        ' played and fade time start at zero. For example, choosing 4 files sets
                        ' trackPlayer4Notplay, trackPlayer4 and TCount4 to 4 and
                        ' trackPlayer4Played to 0.
                        trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
                        trackPlayer4.Text = ChordsDJList4.Items.Count
                        trackPlayer4Played.Text = 0
                        FadesInTime4.Text = 0
                        TCount4.Text = ChordsDJList4.Items.Count

                        ' SelectedIndex is an Integer compared with the string "-1", which VB
                        ' converts for the comparison. The result is that the first entry is
                        ' selected when nothing is highlighted.
                        If ChordsDJList4.SelectedIndex = "-1" Then
                            ChordsDJList4.SelectedIndex = "0"
                        End If
                    Else
                        ' Reset on Cancel returns the dialog's properties to their defaults,
                        ' including the previous FileNames.
                        OpenFileDialog4.Reset()
                    End If

                Catch Ex As Exception

                End Try
            Else

                ' TransitionList is cleared and then receives only this batch, so its Count is the
                ' number of files just added and drives the counter increments below.
                TransitionList.Items.Clear()

                Try
                    OpenFileDialog4.Multiselect = True
                    Dim SelectDialog As DialogResult = OpenFileDialog4.ShowDialog()
                    Dim sFilea As String
                    If Not SelectDialog = Windows.Forms.DialogResult.Cancel Then
                        For Each sFilea In OpenFileDialog4.FileNames

                            ChordsDJList4.Items.Add(sFilea)
                            TransitionList.Items.Add(sFilea)
                        Next
                        ' Using + between a label's text and an Integer makes VB convert the text
                        ' to a number and add. A label showing "5" plus 3 new files becomes 8. If
                        ' the text is not numeric, the conversion throws and the empty Catch
                        ' absorbs it, leaving the new items in the list and the counters
                        ' unchanged. trackPlayer4Played and FadesInTime4 keep their values here.
                        trackPlayer4Notplay.Text = trackPlayer4Notplay.Text + TransitionList.Items.Count
                        trackPlayer4.Text = trackPlayer4.Text + TransitionList.Items.Count
                        TCount4.Text = ChordsDJList4.Items.Count

                        If ChordsDJList4.SelectedIndex = "-1" Then
                            ChordsDJList4.SelectedIndex = "0"
                        End If
                    Else
                        OpenFileDialog4.Reset()
                    End If

                Catch
                End Try

            End If

        Catch
        End Try
    End Sub

    Public Sub removeselecPno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec4.Click
        Try
            ' RemoveAt takes out the highlighted entry, even when the same path was added more
            ' than once.
            If ChordsDJList4.SelectedIndex >= 0 Then ChordsDJList4.Items.RemoveAt(ChordsDJList4.SelectedIndex)
            ' After a removal every counter is recomputed from the item count, so the not-played
            ' count returns to the full list size however many entries had been played.
            trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
            trackPlayer4.Text = ChordsDJList4.Items.Count
            TCount4.Text = ChordsDJList4.Items.Count
            ' When the removal leaves no selection, this reselects the first entry. After the last
            ' item is removed there is no index 0, so the assignment throws and the empty Catch
            ' ends the handler.
            If ChordsDJList4.SelectedIndex = "-1" Then
                ChordsDJList4.SelectedIndex = "0"
            End If
        Catch Ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Plays the highlighted ChordsDJList5 entry on cmplayer5. When randomItems is checked it hands
    ''' off to randomplyer instead and never looks at the selection.
    ''' </summary>
    Public Sub playselecPno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If randomItems.CheckState = CheckState.Checked Then
                randomplyer()
            Else
                ' CStr of Nothing gives "", so this test catches both a missing selection and an
                ' empty entry.
                If (CStr(ChordsDJList5.SelectedItem) = "") Then
                    MsgBox("No selection available." + vbCr + vbCr + "No hay selección disponible.", MsgBoxStyle.Exclamation, "Pelnelia")
                Else
                    Try
                        ' Volume is read from TrackBar5 on each play, so the slider position at
                        ' click time is what applies.
                        cmplayer5.settings.volume = TrackBar5.Value
                        cmplayer5.URL = ChordsDJList5.SelectedItem
                        cmplayer5.Visible = True
                        ' trackPlayer5Notplay is set to the full count of list five and is not
                        ' decremented for this play.
                        trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                        Timer5.Start()
                        Timer11.Enabled = True

                    Catch Ex As Exception
                        MsgBox("Please try again." + vbCr + vbCr + "Favor intentar de nuevo.", MsgBoxStyle.Exclamation, "Pelnelia")
                    End Try

                End If
            End If
        Catch
        End Try
    End Sub
End Class

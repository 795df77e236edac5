' Handles search, colour, font and background-picture actions for the numbered player panels, each
' of which owns a ChordsDJListN list. Pressing Enter in a searchN box selects a matching entry in
' the matching list and can start playback through playerN. The colour and font handlers share
' ColorDialog1 and FontDialog1, apply the choice to one list and save it to My.Settings at once.
' The picture handlers share OpenFileDialog1 and pass the chosen path to SetGroupBackground with
' that panel's PlayerGroupN. Every colour, font and picture handler does nothing unless the
' panel's ViewReprodN box is checked, and all handlers swallow exceptions.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the search for list 1 only when Enter is pressed; other keys fall through untouched and
    ''' reach the text box as normal input.
    ''' </summary>
    Public Sub search_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search.KeyPress
        Try
            ' Character code 13 is the carriage return that Enter produces in KeyPress.
            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                ' Every item is scanned with no early exit, so the last match in list order wins.
                ' Example: with items "Intro", "Outro Mix" and "intro 2" and the search text
                ' "intro", indexes 0 and 2 match, the selection ends on index 2, and srchnum shows
                ' "3".
                For i = 0 To ChordsDJList1.Items.Count - 1
                    myv = CStr(ChordsDJList1.Items(i))

                    ' Both sides are lowered, so the match ignores case whatever the Option
                    ' Compare setting. InStr returns a 1-based position or 0, and any non-zero
                    ' position counts as True. An empty search box matches every item, which
                    ' leaves the last item selected.
                    If InStr(myv.ToLower, search.Text.ToLower) Then
                        ' Entry i is selected, so with duplicate names the copy being scanned is
                        ' selected, not the earliest equal entry.
                        ChordsDJList1.SelectedIndex = i
                    End If
                    ' This runs on every pass, but only the value from the last pass stays
                    ' visible. It shows SelectedIndex + 1, so a list with nothing selected shows
                    ' "0". If nothing matched, the selection from before the search is kept and
                    ' its number is shown.
                    srchnum.Text = CStr(ChordsDJList1.SelectedIndex + 1)
                Next

                ' Autoplay is checked even when no item matched, so playback starts on whatever is
                ' already selected.
                If SrchAutoPlay.Checked Then
                    ' If player1 throws, the lines after it are skipped, so the pause controls
                    ' stay as they were. The error does not reach the outer handler.
                    Try
                        player1()
                        ' List 1 enables Unpause on the Menu form. Lists 2 to 8 hide their
                        ' playselecN control at this point instead.
                        My.Forms.Menu.Unpause.Enabled = True
                        Pause1.Visible = True
                        cmplayer1.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same search as list 1, applied to ChordsDJList2 and search2, with the result number written
    ''' to srchnum2.
    ''' </summary>
    Public Sub search2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search2.KeyPress
        Try

            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                For i = 0 To ChordsDJList2.Items.Count - 1
                    myv = CStr(ChordsDJList2.Items(i))

                    ' A later match overrides an earlier one, so duplicate or overlapping names
                    ' end on the last one in the list.
                    If InStr(myv.ToLower, search2.Text.ToLower) Then
                        ChordsDJList2.SelectedIndex = i
                    End If

                    srchnum2.Text = CStr(ChordsDJList2.SelectedIndex + 1)
                Next
                ' If playback is on, player2 is called, then playselec2 is hidden and Pause2 and
                ' cmplayer2 are shown. If player2 fails, none of these visibility changes happen.
                If srchautoplay2.Checked Then
                    Try
                        player2()
                        playselec2.Visible = False
                        Pause2.Visible = True
                        cmplayer2.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enter-key search for panel 3. It works like the list 2 handler but uses ChordsDJList3,
    ''' search3, srchnum3 and SrchAutoPlay3.
    ''' </summary>
    Public Sub search3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search3.KeyPress
        Try

            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                For i = 0 To ChordsDJList3.Items.Count - 1
                    myv = CStr(ChordsDJList3.Items(i))

                    If InStr(myv.ToLower, search3.Text.ToLower) Then
                        ChordsDJList3.SelectedIndex = i
                    End If

                    ' After the loop this holds the 1-based number of the final selection, or "0"
                    ' if the list has no selection.
                    srchnum3.Text = CStr(ChordsDJList3.SelectedIndex + 1)
                Next
                If SrchAutoPlay3.Checked Then
                    Try
                        player3()
                        playselec3.Visible = False
                        Pause3.Visible = True
                        cmplayer3.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enter-key search for panel 4, using ChordsDJList4, search4, srchnum4 and srchautoplay4.
    ''' </summary>
    Public Sub search4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search4.KeyPress
        Try


            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                For i = 0 To ChordsDJList4.Items.Count - 1
                    myv = CStr(ChordsDJList4.Items(i))

                    If InStr(myv.ToLower, search4.Text.ToLower) Then
                        ChordsDJList4.SelectedIndex = i
                    End If
                    srchnum4.Text = CStr(ChordsDJList4.SelectedIndex + 1)
                Next
                ' Playback starts through player4 even when the search found nothing, as long as
                ' autoplay is checked.
                If srchautoplay4.Checked Then
                    Try
                        player4()
                        playselec4.Visible = False
                        Pause4.Visible = True
                        cmplayer4.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enter-key search for panel 5, using ChordsDJList5, search5, srchnum5 and srchautoplay5.
    ''' </summary>
    Public Sub search5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search5.KeyPress
        Try

            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                ' For an empty list the loop body never runs, so srchnum5 keeps its previous text.
                For i = 0 To ChordsDJList5.Items.Count - 1
                    myv = CStr(ChordsDJList5.Items(i))

                    If InStr(myv.ToLower, search5.Text.ToLower) Then
                        ChordsDJList5.SelectedIndex = i
                    End If

                    srchnum5.Text = CStr(ChordsDJList5.SelectedIndex + 1)
                Next
                If srchautoplay5.Checked Then
                    Try
                        player5()
                        playselec5.Visible = False
                        Pause5.Visible = True
                        cmplayer5.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enter-key search for panel 6, using ChordsDJList6, search6, srchnum6 and srchautoplay6.
    ''' </summary>
    Public Sub search6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search6.KeyPress
        Try

            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                For i = 0 To ChordsDJList6.Items.Count - 1
                    myv = CStr(ChordsDJList6.Items(i))

                    If InStr(myv.ToLower, search6.Text.ToLower) Then
                        ChordsDJList6.SelectedIndex = i
                    End If

                    srchnum6.Text = CStr(ChordsDJList6.SelectedIndex + 1)
                Next
                If srchautoplay6.Checked Then
                    Try
                        player6()
                        playselec6.Visible = False
                        Pause6.Visible = True
                        cmplayer6.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enter-key search for panel 7, using ChordsDJList7, search7, srchnum7 and srchautoplay7.
    ''' </summary>
    Public Sub search7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search7.KeyPress
        Try

            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                For i = 0 To ChordsDJList7.Items.Count - 1
                    myv = CStr(ChordsDJList7.Items(i))

                    If InStr(myv.ToLower, search7.Text.ToLower) Then
                        ChordsDJList7.SelectedIndex = i
                    End If
                    srchnum7.Text = CStr(ChordsDJList7.SelectedIndex + 1)
                Next
                If srchautoplay7.Checked Then
                    Try
                        player7()
                        playselec7.Visible = False
                        Pause7.Visible = True
                        cmplayer7.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enter-key search for panel 8, using ChordsDJList8, search8, srchnum8 and srchautoplay8.
    ''' </summary>
    Public Sub search8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles search8.KeyPress
        Try

            If Asc(e.KeyChar) = 13 Then
                Dim myv As String, i As Integer

                For i = 0 To ChordsDJList8.Items.Count - 1
                    myv = CStr(ChordsDJList8.Items(i))

                    If InStr(myv.ToLower, search8.Text.ToLower) Then
                        ChordsDJList8.SelectedIndex = i
                    End If

                    srchnum8.Text = CStr(ChordsDJList8.SelectedIndex + 1)
                Next
                ' If player8 throws, the inner Catch hides the error and the playselec8, Pause8
                ' and cmplayer8 controls keep their current visibility.
                If srchautoplay8.Checked Then
                    Try
                        player8()
                        playselec8.Visible = False
                        Pause8.Visible = True
                        cmplayer8.Visible = True
                    Catch
                    End Try

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lets the user pick the background colour of list 1 and saves it to settings. It only works
    ''' while ViewReprod1 is checked; otherwise the click does nothing and no dialog opens.
    ''' </summary>
    Public Sub playerColorSave1_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave1.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then

                ' ColorDialog1 is shared by all the colour handlers. Resetting it on Cancel means
                ' the next panel's dialog opens with default settings instead of the last choice.
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList1.BackColor = ColorDialog1.Color
                    ' Save is called right after each change, so the colour is stored even if the
                    ' application later ends abnormally.
                    My.Settings.PlayerGbColor1 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Lets the user pick the font of list 1 and stores it in PlayerGbfont1. It is gated on
    ''' ViewReprod1 in the same way as the colour handler.
    ''' </summary>
    Public Sub playerFontSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave1.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then

                ' FontDialog1 is shared by every font handler, and Cancel resets it so no earlier
                ' choice carries over to the next use.
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList1.Font = FontDialog1.Font
                    ' The same Font object is given to both the list and the setting, then saved
                    ' at once.
                    My.Settings.PlayerGbfont1 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Colour picker for list 2, stored in PlayerGbColor2. It only opens while ViewReprod2 is
    ''' checked.
    ''' </summary>
    Public Sub playerColorSave2_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave2.Click
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then

                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList2.BackColor = ColorDialog1.Color
                    My.Settings.PlayerGbColor2 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Colour picker for list 3, stored in PlayerGbColor3. It only opens while ViewReprod3 is
    ''' checked.
    ''' </summary>
    Public Sub playerColorSave3_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave3.Click
        Try
            If ViewReprod3.CheckState = CheckState.Checked Then

                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList3.BackColor = ColorDialog1.Color
                    My.Settings.PlayerGbColor3 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Colour picker for list 4, stored in PlayerGbColor4. It only opens while ViewReprod4 is
    ''' checked.
    ''' </summary>
    Public Sub playerColorSave4_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave4.Click
        Try
            If ViewReprod4.CheckState = CheckState.Checked Then

                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList4.BackColor = ColorDialog1.Color
                    My.Settings.PlayerGbColor4 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Colour picker for list 5, stored in PlayerGbColor5. It only opens while ViewReprod5 is
    ''' checked.
    ''' </summary>
    Public Sub playerColorSave5_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave5.Click
        Try
            If ViewReprod5.CheckState = CheckState.Checked Then

                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList5.BackColor = ColorDialog1.Color
                    My.Settings.PlayerGbColor5 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Colour picker for list 6, stored in PlayerGbColor6. It only opens while ViewReprod6 is
    ''' checked.
    ''' </summary>
    Public Sub playerColorSave6_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave6.Click
        Try
            If ViewReprod6.CheckState = CheckState.Checked Then

                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList6.BackColor = ColorDialog1.Color
                    My.Settings.PlayerGbColor6 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Colour picker for list 7, stored in PlayerGbColor7. It only opens while ViewReprod7 is
    ''' checked.
    ''' </summary>
    Public Sub playerColorSave7_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave7.Click
        Try
            If ViewReprod7.CheckState = CheckState.Checked Then

                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList7.BackColor = ColorDialog1.Color
                    My.Settings.PlayerGbColor7 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Colour picker for list 8, stored in PlayerGbColor8. Any error while saving is swallowed, so
    ''' the list can show the new colour even when the setting was not written.
    ''' </summary>
    Public Sub playerColorSave8_Click(sender As System.Object, e As System.EventArgs) Handles playerColorSave8.Click
        Try
            If ViewReprod8.CheckState = CheckState.Checked Then

                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.ColorDialog1.Reset()
                Else
                    ChordsDJList8.BackColor = ColorDialog1.Color
                    My.Settings.PlayerGbColor8 = ColorDialog1.Color
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Font picker for list 2, stored in PlayerGbfont2. It only opens while ViewReprod2 is checked.
    ''' </summary>
    Public Sub playerFontSave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave2.Click
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then

                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList2.Font = FontDialog1.Font
                    My.Settings.PlayerGbfont2 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Font picker for list 3, stored in PlayerGbfont3. It only opens while ViewReprod3 is checked.
    ''' </summary>
    Public Sub playerFontSave3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave3.Click
        Try
            If ViewReprod3.CheckState = CheckState.Checked Then

                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList3.Font = FontDialog1.Font
                    My.Settings.PlayerGbfont3 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Font picker for list 4, stored in PlayerGbfont4. It only opens while ViewReprod4 is checked.
    ''' </summary>
    Public Sub playerFontSave4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave4.Click
        Try
            If ViewReprod4.CheckState = CheckState.Checked Then

                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList4.Font = FontDialog1.Font
                    My.Settings.PlayerGbfont4 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Font picker for list 5, stored in PlayerGbfont5. It only opens while ViewReprod5 is checked.
    ''' </summary>
    Public Sub playerFontSave5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave5.Click
        Try
            If ViewReprod5.CheckState = CheckState.Checked Then

                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList5.Font = FontDialog1.Font
                    My.Settings.PlayerGbfont5 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Font picker for list 6, stored in PlayerGbfont6. It only opens while ViewReprod6 is checked.
    ''' </summary>
    Public Sub playerFontSave6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave6.Click
        Try
            If ViewReprod6.CheckState = CheckState.Checked Then

                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList6.Font = FontDialog1.Font
                    My.Settings.PlayerGbfont6 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Font picker for list 7, stored in PlayerGbfont7. It only opens while ViewReprod7 is checked.
    ''' </summary>
    Public Sub playerFontSave7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave7.Click
        Try
            If ViewReprod7.CheckState = CheckState.Checked Then

                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList7.Font = FontDialog1.Font
                    My.Settings.PlayerGbfont7 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Font picker for list 8, stored in PlayerGbfont8. It only opens while ViewReprod8 is checked.
    ''' </summary>
    Public Sub playerFontSave8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerFontSave8.Click
        Try
            If ViewReprod8.CheckState = CheckState.Checked Then

                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.FontDialog1.Reset()
                Else
                    ChordsDJList8.Font = FontDialog1.Font
                    My.Settings.PlayerGbfont8 = FontDialog1.Font
                    My.Settings.Save()
                End If

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Asks for a file and passes its path, together with PlayerGroup2, to SetGroupBackground.
    ''' Nothing is saved to My.Settings here, unlike the colour and font handlers.
    ''' </summary>
    Public Sub PicQuick2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicQuick2.Click
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then
                ' Title and Filter are set before every ShowDialog because a Cancel calls Reset,
                ' which puts the shared dialog's properties back to their defaults.
                OpenFileDialog1.Title = "Pelnelia"
                ' The filter admits any file, so whether the path is a usable picture is decided
                ' by SetGroupBackground or by the Catch below.
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.OpenFileDialog1.Reset()
                Else
                    ' The dialog is not reset after a successful choice, so its FileName and
                    ' folder carry over to the next picture handler that opens it.
                    SetGroupBackground(PlayerGroup2, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try

    End Sub 'Edit Player Picture
    ''' <summary>
    ''' Picture chooser for panel 3, passing PlayerGroup3 and the chosen path to SetGroupBackground.
    ''' </summary>
    Public Sub PicQuick3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicQuick3.Click
        Try
            If ViewReprod3.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup3, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try

    End Sub 'Edit Player Picture
    ''' <summary>
    ''' Picture chooser for panel 4, passing PlayerGroup4 and the chosen path to SetGroupBackground.
    ''' </summary>
    Public Sub PicQuick4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicQuick4.Click
        Try
            If ViewReprod4.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup4, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try

    End Sub 'Edit Player Picture
    ''' <summary>
    ''' Picture chooser for panel 5, passing PlayerGroup5 and the chosen path to SetGroupBackground.
    ''' </summary>
    Public Sub PicQuick5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicQuick5.Click
        Try
            If ViewReprod5.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup5, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try

    End Sub 'Edit Player Picture
    ''' <summary>
    ''' Picture chooser for panel 6, passing PlayerGroup6 and the chosen path to SetGroupBackground.
    ''' </summary>
    Public Sub PicQuick6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicQuick6.Click
        Try
            If ViewReprod6.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup6, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try

    End Sub 'Edit Player Picture
    ''' <summary>
    ''' Picture chooser for panel 7, passing PlayerGroup7 and the chosen path to SetGroupBackground.
    ''' Any exception from the dialog or the call is discarded without notice.
    ''' </summary>
    Public Sub PicQuick7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicQuick7.Click
        Try
            If ViewReprod7.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup7, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try

    End Sub 'Edit Player Picture
End Class

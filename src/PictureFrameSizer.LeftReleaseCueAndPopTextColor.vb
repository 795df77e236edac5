' Three event handlers of the PictureFrameSizer form read numbers typed into its text boxes and
' act on controls that belong to other objects. On mouse release over FrameWidthLChange, the
' checked radio buttons choose which box (PicOption or PicOption2) and which range apply. Timer3
' is stopped for a valid whole number, or after a range message. SelCue finds a typed title in
' CPlayer's ChordsDJList1 and moves the selection, first clearing CPlayer's random and fade modes
' if the user agrees. chngPopTextColor lets the user pick a color for the Text1 of one of sixteen
' CreateText objects. Option Compare Text makes every String-to-String comparison here, such as
' srchnum.Text = "1", case-insensitive and text-ordered rather than numeric.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops Timer3 when the mouse is released on FrameWidthLChange, after checking the number
    ''' entered for the chosen element type. A number out of range, or text that is not a number,
    ''' shows the message and stops Timer3 too. Each radio button is tested on its own, so every
    ''' checked one is handled in turn.
    ''' </summary>
    Private Sub FrameWidthLChange_MouseUp(sender As Object, e As MouseEventArgs) Handles FrameWidthLChange.MouseUp
        ' Any exception, such as a failed conversion, is swallowed by the empty Catch, so the
        ' handler ends silently and Timer3 may be left running.
        Try
            ' MainControlRbtn and FlashPicRbtn stop Timer3 without looking at any text box.
            If MainControlRbtn.Checked = True Then
                Timer3.Stop()
            End If
            If FlashPicRbtn.Checked = True Then
                Timer3.Stop()
            End If
            ' The range test uses >= 9, so the accepted range is 1 up to but not including 9. Only
            ' the whole values 1 to 8 then match a branch below, so text such as 8.5 passes the
            ' test yet leaves Timer3 running.
            If MainPlayListsRbtn.Checked = True Then
                ' Comparing Text with a number converts the text to Double. Empty or non-numeric
                ' text gets the message before any conversion.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    Timer3.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre el número del Listado desde el: 1 - 8", vbInformation)
                Else
                    ' Each equality converts the text to Double again and compares numerically, so
                    ' "3", "3.0" and "03" all match the value 3.
                    If PicOption.Text = 1 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 2 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 3 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 4 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 5 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 6 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 7 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 8 Then : Timer3.Stop()
                    End If
                End If
            End If
            ' Players Viewer reads PicOption2 instead of PicOption, so its number is kept apart
            ' from the playlist and picture-frame options.
            If MainPlayersViewRbtn.Checked = True Then
                If Not IsNumeric(PicOption2.Text) OrElse (PicOption2.Text < 1 Or PicOption2.Text >= 9) Then
                    Timer3.Stop()
                    MsgBox("Enter Players Viewer from: 1 - 8" & vbCr & "Entre el número del Visualizador del Reproductor desde el: 1 - 8", vbInformation)
                Else
                    If PicOption2.Text = 1 Then : Timer3.Stop()
                    End If
                    If PicOption2.Text = 2 Then : Timer3.Stop()
                    End If
                    If PicOption2.Text = 3 Then : Timer3.Stop()
                    End If
                    If PicOption2.Text = 4 Then : Timer3.Stop()
                    End If
                    If PicOption2.Text = 5 Then : Timer3.Stop()
                    End If
                    If PicOption2.Text = 6 Then : Timer3.Stop()
                    End If
                    If PicOption2.Text = 7 Then : Timer3.Stop()
                    End If
                    If PicOption2.Text = 8 Then : Timer3.Stop()
                    End If
                End If
            End If
            ' MainPicRbtn and ExtPicRbtn apply the same 1 to 8 test to PicOption. If several of
            ' these buttons are checked and the text is bad, the message appears once for each of
            ' them.
            If MainPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    Timer3.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else
                    If PicOption.Text = 1 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 2 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 3 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 4 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 5 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 6 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 7 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 8 Then : Timer3.Stop()
                    End If
                End If
            End If

            If ExtPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    Timer3.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else
                    If PicOption.Text = 1 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 2 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 3 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 4 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 5 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 6 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 7 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 8 Then : Timer3.Stop()
                    End If
                End If
            End If

            ' Pop-out frames allow up to 16. The test rejects values below 1 or at 17 and above,
            ' so "16" stops Timer3 while "17" shows the 1 - 16 message.
            If PopOutPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then
                    Timer3.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 16", vbInformation)
                Else
                    If PicOption.Text = 1 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 2 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 3 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 4 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 5 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 6 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 7 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 8 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 9 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 10 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 11 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 12 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 13 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 14 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 15 Then : Timer3.Stop()
                    End If
                    If PicOption.Text = 16 Then : Timer3.Stop()
                    End If
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Cues a track in CPlayer's ChordsDJList1 by a text search. randomItems, randomplayers and
    ''' FadeOutInScnds must be turned off first, with the user's consent, and declining leaves
    ''' everything as it was. Player 1 (ViewReprod1) must be active, or only a message appears. Both
    ''' outer branches run the same search steps.
    ''' </summary>
    Private Sub SelCue_Click(sender As Object, e As EventArgs) Handles SelCue.Click
        Try
            ' Or evaluates all three CheckState tests, and any one checked triggers the Yes/No
            ' prompt.
            If CPlayer.randomItems.CheckState = CheckState.Checked Or CPlayer.randomplayers.CheckState = CheckState.Checked Or CPlayer.FadeOutInScnds.CheckState = CheckState.Checked Then
                ' No goes to the Exit Sub in the Else without unchecking anything. Yes clears all
                ' three modes before searching, and they stay cleared even if the search is then
                ' cancelled or Player 1 is off.
                If MessageBox.Show("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    CPlayer.randomItems.CheckState = CheckState.Unchecked
                    CPlayer.randomplayers.CheckState = CheckState.Unchecked
                    CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked
                    If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then


                        Dim item As String
                        Dim L As Integer
                        Dim found As Boolean = False
                        ' InputBox returns an empty string when cancelled, which ends the cue.
                        Dim find As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                        If find = "" Then Exit Sub
                        ' The typed text is stored in CPlayer.search, and the loop reads it back
                        ' from there rather than from find.
                        CPlayer.search.Text = find.ToString
                        ' Scans every item, and each one containing the search text becomes the
                        ' selection, so the last match is selected after the loop. For items
                        ' "Alpha", "Beta", "Alphabet" and the search "alpha", index 2 ends
                        ' selected.
                        For L = 0 To CPlayer.ChordsDJList1.Items.Count - 1
                            ' Items.Item returns Object, and the assignment converts it to String.
                            item = CPlayer.ChordsDJList1.Items.Item(L)
                            ' Both sides are lowered and compared with CompareMethod.Text. InStr
                            ' returns the 1-based position of the match or 0, and If treats any
                            ' nonzero position as True.
                            If InStr(item.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then
                                ' The loop index is selected, so with duplicate names the copy
                                ' being scanned is selected, not the first equal entry.
                                CPlayer.ChordsDJList1.SelectedIndex = L
                                found = True
                            End If
                            ' This runs on every pass, so srchnum holds the 1-based position of
                            ' the current selection. With no selection it is -1 plus 1, which
                            ' gives "0"; in the example above it ends as "3".
                            CPlayer.srchnum.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        Next L
                        ' With no match nothing more changes, and srchnum still shows the position
                        ' of whatever was selected before.
                        If Not found Then Exit Sub
                        ' Errors in this adjustment are swallowed by the inner empty Catch, which
                        ' leaves the selection on the match itself.
                        Try
                            ' srchnum.Text = "-1" is a string comparison. Assigning "0" to
                            ' SelectedIndex converts the string to Integer 0, which selects the
                            ' first item.
                            If CPlayer.srchnum.Text = "-1" Then
                                CPlayer.ChordsDJList1.SelectedIndex = "0"
                                Exit Sub
                            Else
                                ' The first test converts srchnum to a number and compares it with
                                ' Items.Count. The second compares two strings, so it follows
                                ' Option Compare Text ordering rather than numeric order. If
                                ' either is true, the selection resets to the first item.
                                If (CPlayer.srchnum.Text > (CPlayer.ChordsDJList1.Items.Count) Or CPlayer.srchnum.Text < "-1") Then
                                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                                Else
                                    ' A match at the first item (srchnum "1") stays at index 0,
                                    ' since there is no entry above it.
                                    If CPlayer.srchnum.Text = "1" Then
                                        CPlayer.ChordsDJList1.SelectedIndex = "0"
                                    Else
                                        ' Otherwise the selection steps back one entry, so the
                                        ' item just above the last match ends selected. A match at
                                        ' index 4 gives srchnum "5" and selected index 3.
                                        CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                                    End If
                                End If
                            End If
                        Catch
                        End Try
                    Else
                        MsgBox("Activate Player 1." & vbCr & vbCr & "Activar el Reproductor 1.", vbInformation + vbOKOnly, "Pelnelia")
                    End If
                Else
                    ' Declining the prompt ends the handler with CPlayer's modes and selection
                    ' untouched.
                    Exit Sub
                End If
            Else
                ' With none of the three modes checked, the search runs directly with no prompt,
                ' using the same steps as the block above.
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then

                    Dim item As String
                    Dim L As Integer
                    Dim found As Boolean = False
                    Dim find As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                    If find = "" Then Exit Sub
                    CPlayer.search.Text = find.ToString
                    For L = 0 To CPlayer.ChordsDJList1.Items.Count - 1
                        item = CPlayer.ChordsDJList1.Items.Item(L)
                        If InStr(item.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then
                            CPlayer.ChordsDJList1.SelectedIndex = L
                            found = True
                        End If
                        ' As above, srchnum tracks the selection on every pass, not only when an
                        ' item matches.
                        CPlayer.srchnum.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Next L
                    If Not found Then Exit Sub
                    Try
                        If CPlayer.srchnum.Text = "-1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                            Exit Sub
                        Else
                            If (CPlayer.srchnum.Text > (CPlayer.ChordsDJList1.Items.Count) Or CPlayer.srchnum.Text < "-1") Then
                                CPlayer.ChordsDJList1.SelectedIndex = "0"
                            Else
                                If CPlayer.srchnum.Text = "1" Then
                                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                                Else
                                    ' Same step back as above: the entry above the last match ends
                                    ' selected, unless the match is the first item.
                                    CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                                End If
                            End If
                        End If
                    Catch
                    End Try
                Else
                    ' When Player 1 is off, only this message is shown and nothing in CPlayer is
                    ' changed.
                    MsgBox("Activate Player 1." & vbCr & vbCr & "Activar el Reproductor 1.", vbInformation + vbOKOnly, "Pelnelia")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets the fore color of CreateTextN.Text1, where N is the number in TxtOption, through the
    ''' shared ColorDialog1. At most one dialog opens per click, since the number can equal only one
    ''' of the branch values.
    ''' </summary>
    Private Sub chngPopTextColor_Click(sender As Object, e As EventArgs) Handles chngPopTextColor.Click
        ' Any exception, such as one raised while reaching a CreateText object, is swallowed by
        ' the empty Catch at the end.
        Try
            ' The range check converts the text to a number, and so do the branches below. For
            ' example, "01" or " 3" opens the dialog for text 1 or 3. Non-numeric text gets the
            ' message too.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 17) Then
                MsgBox("Enter the Text Number from: 1 - 16" & vbCr & "Entre el Número del Texto desde el: 1 - 16", vbInformation + vbOKOnly)
            Else
                ' Each branch converts the text to Double and compares it with its number, so a
                ' value inside the range that is not whole, such as 2.5, opens no dialog.
                If TxtOption.Text = 1 Then
                    ' ShowDialog blocks until the user closes the dialog, and the color is applied
                    ' only when the result is not Cancel.
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ' On Cancel, Reset returns ColorDialog1's settings, Color included, to
                        ' their defaults. After a confirmed choice the color stays, so it is
                        ' preselected the next time the dialog opens for any text number.
                        ColorDialog1.Reset()
                    Else
                        ' Only the Text1 of the chosen CreateText object changes, and the other
                        ' fifteen keep their colors.
                        CreateText1.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 2 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText2.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 3 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText3.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 4 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText4.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 5 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText5.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 6 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText6.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 7 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText7.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 8 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText8.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 9 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText9.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 10 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText10.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 11 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText11.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 12 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText12.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 13 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText13.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 14 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText14.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption.Text = 15 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText15.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' The last branch covers 16, the top of the accepted range. Values of 17 and above
                ' never get here, because the range test shows the message instead.
                If TxtOption.Text = 16 Then
                    If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreateText16.Text1.ForeColor = ColorDialog1.Color
                    End If
                End If
            End If


        Catch
        End Try
    End Sub

End Class

' Lets the user pick a font for one of sixty numbered text items on the CreatePic1 form. The
' number typed into TxtOption2 is range-checked, then compared with each slot number in turn, and
' only the matching slot opens FontDialog1. Slots 1 to 50 set the Font of MovingText1 to
' MovingText50, and slots 51 to 60 set the Font of CreateRichTextBox1 to CreateRichTextBox10.
' FontDialog1 is shared by every slot, so its state carries from one click to the next: an OK
' leaves the chosen font in the dialog, and a cancel resets it. Option Compare Text does not
' affect the slot tests, because each compares a String with an Integer and VB makes that a
' numeric comparison.
Option Compare Text
Imports System.IO 'Imports for "FileStream" and "FileMode"
Imports System.IO.Path
Imports System.Drawing.Drawing2D 'for interpolation

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    'Procedures to choose the Font for Texts
    Private Sub chngPopTextfnt2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chngPopTextfnt2.Click
        ' Every failure in this handler ends in the empty Catch, whether it comes from the dialog
        ' or the font assignment. The user then sees no notice and no caption changes.
        Try
            ' The range check reads the text as a number, and so does each block below. Input
            ' such as "07", " 7" or "12.0" passes this check and opens slot 7's or 12's dialog.
            ' Values below 1 or from 61 up, such as 0, -3 or 61, get the notice instead, and so
            ' does text that CDbl cannot convert, including an empty box. 60.5 is under 61, so it
            ' passes without matching a slot.
            If Not IsNumeric(TxtOption2.Text) OrElse (CDbl(TxtOption2.Text) < 1 Or CDbl(TxtOption2.Text) >= 61) Then
                ' The notice gives the same range in English and Spanish, split onto two lines by
                ' Chr(13), a carriage return, and shows the information icon. If slots are added
                ' past 60, this text and the 61 bound in the check above must change together, or
                ' the new slots are rejected before their block is reached.
                MsgBox("Enter the Text Number from: 1 - 60" & Chr(13) & "Entre el Número del Texto desde el: 1 - 60",
                       vbInformation)
            Else

                ' These blocks are separate Ifs rather than ElseIf, but the text can equal only
                ' one slot number, so one click opens at most one dialog. Each block must keep the
                ' same Cancel/OK shape so that a cancel never touches a caption.
                If TxtOption2.Text = 1 Then
                    ' ShowDialog blocks until the user closes the dialog, so the caption changes
                    ' only after the choice is final. Only a Cancel result skips the assignment,
                    ' and any other result takes the Else branch.
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' Reset returns every FontDialog1 property to its default. After a cancel,
                        ' the next opening starts from the default font rather than the last one
                        ' chosen. Any dialog options set elsewhere on FontDialog1 are cleared at
                        ' the same time.
                        FontDialog1.Reset()
                    Else
                        ' Slot 1 maps to MovingText1. After an OK the dialog still holds this
                        ' font, so if the user then types 2 and clicks, the dialog opens with slot
                        ' 1's font already selected.
                        CreatePic1.MovingText1.Font = FontDialog1.Font
                    End If
                End If

                ' The text is converted to a number again for this test and for every later one,
                ' even after an earlier block has matched. The range check has already shown the
                ' text to be numeric, so these conversions succeed.
                If TxtOption2.Text = 2 Then
                    ' The dialog opens only on an exact numeric match. For example, typing 2 makes
                    ' the test for 1 false and this test true, and the tests for 3 through 60 then
                    ' all come out false.
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 2 maps to MovingText2. For every slot from 1 to 50, the slot number
                        ' and the MovingText suffix are the same.
                        CreatePic1.MovingText2.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 3 Then
                    ' A new block must use a number no other block uses. If two blocks shared a
                    ' number, one click would open the dialog twice, once for each block.
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' A cancel here also clears the font left over from any earlier OK. The
                        ' next slot the user opens starts fresh, not from MovingText3's font.
                        FontDialog1.Reset()
                    Else
                        ' Only the Font property is assigned, so MovingText3's text and other
                        ' settings stay as they were. The dialog's Color value is never read, so
                        ' no slot takes a colour from this dialog.
                        CreatePic1.MovingText3.Font = FontDialog1.Font
                    End If
                End If


                '**********************************************************************

                If TxtOption2.Text = 4 Then
                    ' One click sets at most one slot. After setting slot 4, the user must type 5
                    ' and click again to give MovingText5 a font.
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' If the user cancels, MovingText4 keeps whatever font it had before the
                        ' click.
                        FontDialog1.Reset()
                    Else
                        ' Slot 4 maps to MovingText4. The star lines above and below group the
                        ' blocks in threes and have no effect on which block runs.
                        CreatePic1.MovingText4.Font = FontDialog1.Font
                    End If
                End If

                ' Every block reads TxtOption2.Text directly, so the number must be in the box
                ' before the click. Nothing here clears or changes the box afterwards.
                If TxtOption2.Text = 5 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 5 maps to MovingText5.
                        CreatePic1.MovingText5.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 6 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 6 maps to MovingText6, the last of the second group of three.
                        CreatePic1.MovingText6.Font = FontDialog1.Font
                    End If
                End If

                '*********************************************************************

                If TxtOption2.Text = 7 Then
                    ' Worked case: the text "7" passes the range check, tests 1 to 6 are false,
                    ' this test is true and the dialog opens, and tests 8 to 60 are false.
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' On OK, MovingText7 takes the chosen font. The dialog keeps that font
                        ' until the next cancel resets it.
                        CreatePic1.MovingText7.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 8 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 8 maps to MovingText8.
                        CreatePic1.MovingText8.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 9 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 9 maps to MovingText9.
                        CreatePic1.MovingText9.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 10 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 10 maps to MovingText10. Two-digit slots follow the same pattern,
                        ' with the suffix equal to the number typed.
                        CreatePic1.MovingText10.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 11 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 11 maps to MovingText11.
                        CreatePic1.MovingText11.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 12 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 12 maps to MovingText12.
                        CreatePic1.MovingText12.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 13 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 13 maps to MovingText13.
                        CreatePic1.MovingText13.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 14 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 14 maps to MovingText14.
                        CreatePic1.MovingText14.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 15 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText15.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 16 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 16 maps to MovingText16.
                        CreatePic1.MovingText16.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 17 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText17.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 18 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText18.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 19 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 19 maps to MovingText19.
                        CreatePic1.MovingText19.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 20 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText20.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 21 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText21.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 22 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 22 maps to MovingText22.
                        CreatePic1.MovingText22.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 23 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText23.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 24 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText24.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 25 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 25 maps to MovingText25, in the middle of the MovingText range.
                        CreatePic1.MovingText25.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 26 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText26.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 27 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText27.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 28 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 28 maps to MovingText28.
                        CreatePic1.MovingText28.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 29 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText29.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 30 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText30.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 31 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 31 maps to MovingText31.
                        CreatePic1.MovingText31.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 32 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText32.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 33 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText33.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 34 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 34 maps to MovingText34.
                        CreatePic1.MovingText34.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 35 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText35.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 36 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText36.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 37 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 37 maps to MovingText37.
                        CreatePic1.MovingText37.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 38 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText38.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 39 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText39.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 40 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 40 maps to MovingText40.
                        CreatePic1.MovingText40.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 41 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText41.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 42 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText42.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 43 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 43 maps to MovingText43.
                        CreatePic1.MovingText43.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 44 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText44.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 45 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText45.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 46 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 46 maps to MovingText46.
                        CreatePic1.MovingText46.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 47 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText47.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 48 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.MovingText48.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 49 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 49 maps to MovingText49.
                        CreatePic1.MovingText49.Font = FontDialog1.Font
                    End If
                End If

                ' This is the last MovingText slot. A value such as 50.5 passes the range check
                ' but matches neither this block nor the next, so the click opens no dialog and
                ' shows no notice.
                If TxtOption2.Text = 50 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 50 maps to MovingText50, the highest MovingText control this
                        ' handler reaches.
                        CreatePic1.MovingText50.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                'PROCESS FOR THE RICHTEXTBOXES

                If TxtOption2.Text = 51 Then
                    ' From here on the slot number is offset by 50 to reach the rich text box. For
                    ' example, 51 gives CreateRichTextBox1 and 57 gives CreateRichTextBox7.
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 51 sets the Font property of CreateRichTextBox1, the first of the
                        ' ten rich text boxes.
                        CreatePic1.CreateRichTextBox1.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 52 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 52 maps to CreateRichTextBox2, since 52 minus 50 is 2.
                        CreatePic1.CreateRichTextBox2.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 53 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 53 maps to CreateRichTextBox3, since 53 minus 50 is 3.
                        CreatePic1.CreateRichTextBox3.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 54 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 54 maps to CreateRichTextBox4.
                        CreatePic1.CreateRichTextBox4.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 55 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox5.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 56 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 56 maps to CreateRichTextBox6.
                        CreatePic1.CreateRichTextBox6.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 57 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 57 maps to CreateRichTextBox7.
                        CreatePic1.CreateRichTextBox7.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 58 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox8.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption2.Text = 59 Then
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Slot 59 maps to CreateRichTextBox9.
                        CreatePic1.CreateRichTextBox9.Font = FontDialog1.Font
                    End If
                End If

                '**********************************************************************

                If TxtOption2.Text = 60 Then
                    ' Slot 60 is the highest slot the range check allows, because the check
                    ' rejects 61 and above. A slot 61 would need a block here as well as new
                    ' limits in the check and in the notice.
                    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' As in every other block, a cancel on the last slot leaves
                        ' CreateRichTextBox10 unchanged and resets the shared dialog.
                        FontDialog1.Reset()
                    Else
                        ' Slot 60 maps to CreateRichTextBox10, since 60 minus 50 is 10.
                        CreatePic1.CreateRichTextBox10.Font = FontDialog1.Font
                    End If
                End If
            End If
        Catch
            'do nothing
        End Try
    End Sub

End Class

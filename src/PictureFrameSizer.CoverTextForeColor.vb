' Applies a user-picked color as the text color of one of sixty numbered controls reached through
' CreatePic1, chosen by the number typed into TxtOption2. A click on chngPopTextColor2 runs the
' one handler, which first checks that the typed value lies from 1 to 60 and shows a two-language
' notice when it does not. For a number that matches, it opens ColorDialog1 and copies the
' confirmed color to the matching control: 1 to 50 go to MovingText1 through MovingText50, and 51
' to 60 go to CreateRichTextBox1 through CreateRichTextBox10. ColorDialog1 carries state between
' clicks, since a confirmed color stays selected for the next opening while a cancel resets the
' dialog. Option Compare Text governs string-to-string comparisons, but every comparison in the
' handler pairs the text with a number, so it is made on numbers and this setting does not decide
' the outcome.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wired to the button's Click event through the Handles clause, so it needs no manual
    ''' subscription. sender and e are never read: the result depends only on TxtOption2.Text at the
    ''' time of the click and on whatever color ColorDialog1 holds from earlier clicks.
    ''' </summary>
    Private Sub chngPopTextColor2_Click(sender As Object, e As EventArgs) Handles chngPopTextColor2.Click
        ' The empty Catch ends the handler quietly on any exception. Text that cannot be read as a
        ' number, such as "abc", gets the notice before any conversion.
        Try
            ' Comparing the text with a number makes Visual Basic convert it to a number at run
            ' time. Or evaluates both sides, so both conversions run. The test accepts any value
            ' from 1 up to but not including 61. So a fraction such as 60.5 written in the
            ' current culture's format passes here yet matches none of the numbers below, and
            ' nothing happens.
            If Not IsNumeric(TxtOption2.Text) OrElse (TxtOption2.Text < 1 Or TxtOption2.Text >= 61) Then
                ' Chr(13) is a carriage return, which the message box shows as a line break, so
                ' the English and Spanish lines appear one above the other. The added style flags
                ' give an information icon and make the box application-modal, so the user must
                ' dismiss it before working elsewhere in the application. Nothing else happens on
                ' this path; inputs that end here include empty text, "0", "61" and "-5".
                MsgBox("Enter the Text Number from: 1 - 60" & Chr(13) & "Entre el Número del Texto desde el: 1 - 60", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal)
            Else
                ' From here the match is by value too, so surrounding spaces or leading zeros
                ' also match. The blocks are separate If statements, not ElseIf, so all sixty
                ' tests run on every click. Since the text can equal only one number, at most one
                ' block acts.
                If TxtOption2.Text = 1 Then
                    ' ShowDialog blocks until the dialog closes and is reached only once a number
                    ' has matched, so the picker never appears for input rejected above. Any
                    ' result other than Cancel, in practice OK, falls to the Else branch and
                    ' counts as a confirmed choice.
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' Reset puts ColorDialog1's properties back to their defaults, including
                        ' Color, which returns to black. The target control keeps the color it
                        ' had, but the next opening of the dialog, for this or any other number,
                        ' starts from black instead of the last confirmed color.
                        ColorDialog1.Reset()
                    Else
                        ' The dialog's Color property still holds the pick after it closes, so it
                        ' is read here. Example: text "1", the user picks red and presses OK, and
                        ' MovingText1 turns red. Because nothing resets the dialog on this branch,
                        ' red is preselected the next time the picker opens for any target.
                        CreatePic1.MovingText1.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' Every block repeats the three steps of the first: test the number, open the
                ' picker, then reset it or assign. Only the member differs, so when editing, the
                ' number in each test must stay paired with its own member; a mismatch would
                ' recolor the wrong control without any message.
                If TxtOption2.Text = 2 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        ' Each assignment touches one control only; the other fifty-nine keep
                        ' their colors, so recoloring several controls takes one click per number,
                        ' retyping TxtOption2 each time.
                        CreatePic1.MovingText2.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 3 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText3.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 4 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText4.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 5 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText5.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 6 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText6.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 7 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText7.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 8 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText8.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 9 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText9.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' Two-digit text such as "10" converts to the whole number 10 before the
                ' comparison, so it matches only this block and not block 1 through its leading
                ' digit.
                If TxtOption2.Text = 10 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText10.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 11 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText11.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 12 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText12.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 13 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText13.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 14 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText14.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 15 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText15.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 16 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText16.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 17 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText17.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 18 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText18.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 19 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText19.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 20 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText20.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 21 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText21.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 22 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText22.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 23 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText23.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 24 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText24.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 25 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText25.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 26 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText26.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 27 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText27.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 28 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText28.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 29 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText29.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' TxtOption2.Text is read afresh by each of the sixty tests. The picker is modal,
                ' so the user cannot type into the text box while it is open, and the tests after
                ' a matched block therefore see the same value and stay false.
                If TxtOption2.Text = 30 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText30.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 31 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText31.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 32 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText32.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 33 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText33.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 34 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText34.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 35 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText35.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 36 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText36.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 37 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText37.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 38 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText38.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 39 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText39.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 40 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText40.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 41 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText41.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 42 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText42.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 43 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText43.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 44 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText44.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 45 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText45.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 46 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText46.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 47 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText47.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 48 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText48.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 49 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText49.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' Block 50 is the last that targets a MovingText member; the numbers above it
                ' address a second group of controls with their own numbering.
                If TxtOption2.Text = 50 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.MovingText50.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' From here the target switches to the CreateRichTextBox members, whose suffix is
                ' the typed number minus 50: 51 gives CreateRichTextBox1, 55 gives
                ' CreateRichTextBox5 and 60 gives CreateRichTextBox10. The test still compares
                ' against the full typed number, not the suffix.
                If TxtOption2.Text = 51 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        ' Rich text boxes take ForeColor the same way as the MovingText members.
                        ' Since ColorDialog1 is shared, a color confirmed for a MovingText target
                        ' is preselected when the picker opens for this one, and the other way
                        ' round.
                        CreatePic1.CreateRichTextBox1.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 52 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox2.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 53 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox3.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 54 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox4.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' Example trace: text "55" passes the range gate since 55 lies from 1 to 60, fails
                ' the fifty-four earlier tests, matches here, and after OK with green selected the
                ' fifth rich text box turns green.
                If TxtOption2.Text = 55 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox5.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 56 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox6.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 57 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox7.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 58 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox8.ForeColor = ColorDialog1.Color
                    End If
                End If
                If TxtOption2.Text = 59 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        CreatePic1.CreateRichTextBox9.ForeColor = ColorDialog1.Color
                    End If
                End If
                ' 60 is the top of the accepted range, tied to the >= 61 bound in the gate and to
                ' the "1 - 60" in the notice. Adding a target past 60 means raising both of those
                ' along with adding its block, or the new number would be turned away before
                ' reaching it.
                If TxtOption2.Text = 60 Then
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                    Else
                        ' After this last assignment control leaves the If chain and the Try, and
                        ' the handler returns; the confirmed color stays in ColorDialog1 for the
                        ' next click, whatever number is typed then.
                        CreatePic1.CreateRichTextBox10.ForeColor = ColorDialog1.Color
                    End If
                End If
            End If
        Catch

        End Try
    End Sub

End Class

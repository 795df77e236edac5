' Lets the user pick a background color from a shared color dialog and apply it to one of sixty
' text elements on CreatePic1, chosen by the number typed into TxtOption2. The click handler reads
' that number and rejects anything outside 1 to 60 with a notice in two languages. Otherwise it
' walks an ElseIf chain to the branch for that number. Numbers 1 to 50 address MovingText1 to
' MovingText50, and 51 to 60 address CreateRichTextBox1 to CreateRichTextBox10. Every branch shows
' ColorDialog1, applies its color on OK and resets the dialog on Cancel. Option Compare Text
' governs string-to-string comparison, and the handler only compares text with numbers, so it
' leaves these checks unchanged.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each click of chngPopTextBckgColor2 and reads TxtOption2 afresh every time. It keeps
    ''' no index of its own, so only two things survive between clicks: ColorDialog1's current and
    ''' custom colors, and the BackColor values already written to CreatePic1's controls.
    ''' </summary>
    Private Sub chngPopTextBckgColor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chngPopTextBckgColor2.Click

        ' The empty Catch swallows every exception without any message. Text that cannot be read
        ' as a number, such as "abc" or an empty box, gets the notice of the range check below
        ' and changes nothing.
        Try

            ' Comparing Text with a number makes VB convert the text to Double for both
            ' comparisons, and Or evaluates both. For example, "0" and "61" show the notice, while
            ' "60" passes. The branches below compare numbers too, so "07", "7.0" or " 7" select
            ' 7, while a fraction such as "60.5" passes this check but matches no branch, so
            ' nothing happens. To add elements, raise this bound and add a matching branch together.
            If Not IsNumeric(TxtOption2.Text) OrElse (TxtOption2.Text < 1 Or TxtOption2.Text >= 61) Then

                ' Chr(13) is a carriage return that puts the Spanish line under the English one.
                ' Passing Nothing as the title is the same as leaving it out, so the box uses the
                ' default caption. After the notice the chain is finished, so no dialog opens and
                ' no color changes.
                MsgBox("Enter the Text Number from: 1 - 60" & Chr(13) & _
                       "Entre el Número del Texto desde el: 1 - 60", _
                       MsgBoxStyle.Information, Nothing)

            ElseIf TxtOption2.Text = 1 Then

                ' ShowDialog blocks until the user closes the dialog. Only Cancel is tested, so
                ' any other result, normally OK, goes to the Else and applies the color.
                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ' Reset puts the dialog back to its defaults, which sets Color to black and
                    ' drops custom colors. After a cancel, the next opening therefore starts from
                    ' black rather than from the last applied color, while the target keeps its
                    ' old BackColor.
                    ColorDialog1.Reset()
                Else
                    ' Each branch for 1 to 50 writes to the MovingText control whose suffix equals
                    ' the typed number, so "12" reaches MovingText12. The dialog is not reset on
                    ' this path, so its Color stays on this choice and the next opening, for any
                    ' number, starts from it.
                    CreatePic1.MovingText1.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 2 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' Each branch repeats the first with only the target changed. A change to the
                    ' OK or Cancel handling has to be copied into all sixty branches to keep their
                    ' behaviour alike.
                    CreatePic1.MovingText2.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 3 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText3.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 4 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText4.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 5 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ' Cancelling leaves TxtOption2 as it was, so clicking again reopens the dialog
                    ' for the same element.
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText5.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 6 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText6.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 7 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText7.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 8 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText8.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 9 Then

                ' The ElseIf conditions are tried in order, and each one converts TxtOption2.Text
                ' again. For example, "9" is tested against 1 through 8 before it reaches this
                ' branch. Because all sixty values are distinct, the order affects only how many
                ' tests run, not which branch is chosen.
                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText9.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 10 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText10.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 11 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText11.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 12 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText12.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 13 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText13.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 14 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText14.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 15 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText15.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 16 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' To give several elements the same color, the user can click again with a new
                    ' number and press OK at once. After an OK the dialog reopens on the color
                    ' just used.
                    CreatePic1.MovingText16.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 17 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText17.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 18 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText18.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 19 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText19.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 20 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText20.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 21 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText21.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 22 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText22.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 23 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText23.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 24 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText24.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 25 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText25.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 26 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText26.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 27 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText27.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 28 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText28.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 29 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' Choosing the color that is already in place still assigns it, because the
                    ' new value is never compared with the current BackColor.
                    CreatePic1.MovingText29.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 30 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText30.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 31 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText31.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 32 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText32.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 33 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText33.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 34 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText34.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 35 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText35.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 36 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText36.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 37 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText37.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 38 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText38.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 39 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText39.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 40 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' The mapping from number to control exists only in these conditions and
                    ' assignments. To renumber an element, swap the control names between their
                    ' branches; the range check needs no change while the total stays at sixty.
                    CreatePic1.MovingText40.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 41 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText41.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 42 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText42.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 43 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText43.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 44 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText44.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 45 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText45.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 46 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText46.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 47 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText47.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 48 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText48.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 49 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.MovingText49.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 50 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' This is the last MovingText branch, because numbers above 50 switch to the
                    ' rich text boxes. A fifty-first moving text would need a number above 60,
                    ' along with the range bound change described at the check.
                    CreatePic1.MovingText50.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 51 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' From 51 on, the typed number minus 50 gives the CreateRichTextBox suffix.
                    ' For example, "53" gives 53 - 50 = 3 and colors CreateRichTextBox3.
                    CreatePic1.CreateRichTextBox1.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 52 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox2.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 53 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox3.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 54 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox4.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 55 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox5.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 56 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox6.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 57 Then

                ' A Cancel here resets the same ColorDialog1 used by the MovingText branches. A
                ' cancelled pick for a rich text box therefore also makes the next MovingText pick
                ' start from black.
                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox7.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 58 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox8.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 59 Then

                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.CreateRichTextBox9.BackColor = ColorDialog1.Color
                End If

            ElseIf TxtOption2.Text = 60 Then

                ' 60 is the highest number the range check lets through. Any higher value was
                ' already stopped by the notice, so no branch past this one is needed.
                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' After this assignment control falls past End If and out of the Try without
                    ' entering the Catch. The handler then returns without any confirmation, so
                    ' the only feedback is the changed background.
                    CreatePic1.CreateRichTextBox10.BackColor = ColorDialog1.Color
                End If

            End If

        Catch

        End Try

    End Sub

End Class

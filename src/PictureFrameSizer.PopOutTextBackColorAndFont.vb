' Two button handlers let the user restyle one of sixteen text panels, CreateText1 to
' CreateText16, picked by the number typed in TxtOption. The colour handler sets a panel's back
' colour from ColorDialog1, and the font handler sets the font of the panel's Text1 member from
' FontDialog1. Both handlers validate the input the same way, show the same two-language prompt
' for bad input, and then test the number against every panel in turn, so a click opens at most
' one dialog. Cancelling a dialog resets it and changes no panel. Option Compare Text affects only
' string-to-string comparisons, and the tests here compare text with numbers.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies a colour picked in ColorDialog1 as the back colour of panel CreateText1 to
    ''' CreateText16, chosen by the number in TxtOption. Text that is not a number shows the range
    ''' prompt; any exception ends the handler silently in the empty Catch.
    ''' </summary>
    Private Sub chngPopTextBckgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chngPopTextBckgColor.Click
        ' The guard below uses OrElse, so the range tests run only on text that IsNumeric accepts.
        ' Converting other text to a number would throw, and the empty Catch would end the click
        ' with no message at all.
        Try
            ' Text and Integer are compared as numbers here, so the text is converted first. Text
            ' that is not a number, including an empty box, gets the range prompt before any
            ' conversion.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 17) Then
                ' vbCr puts the English and Spanish lines of the prompt on separate lines. Passing
                ' Nothing as the title leaves MsgBox to use its default caption.
                MsgBox("Enter the Text Number from: 1 - 16" & vbCr & "Entre el Número del Texto desde el: 1 - 16", MsgBoxStyle.Information, Nothing)
                ' Return inside the Try leaves the handler before any dialog opens, so bad input
                ' never changes a panel.
                Return
            End If
            ' Each branch compares the text as a number, so "03" or " 3" selects panel 3, while a
            ' fraction such as "2.5" passes the test above but reaches no branch.
            ' Only one branch can match, because the text does not change between tests.
            If TxtOption.Text = 1 Then
                ' ShowDialog is modal and blocks until the user closes the colour picker. On
                ' Cancel, Reset puts the dialog back to its default settings, so the next opening
                ' does not start from an earlier pick. The panel keeps its current colour.
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' The chosen colour stays in ColorDialog1.Color after the dialog closes.
                    ' Because every panel shares this one dialog, the next opening for any panel
                    ' starts from this colour.
                    CreateText1.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 2 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText2.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 3 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText3.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 4 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText4.BackColor = ColorDialog1.Color
                End If
            End If
            ' Worked case: TxtOption "5" passes the range guard because 5 >= 1 and 5 < 17. The
            ' tests for 1 to 4 fail, this test opens the dialog once, and the tests for 6 to 16
            ' fail without opening anything.
            If TxtOption.Text = 5 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText5.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 6 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText6.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 7 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText7.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 8 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText8.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 9 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText9.BackColor = ColorDialog1.Color
                End If
            End If
            ' From 10 upward the text needs two digits. Because the comparison is numeric, "10"
            ' and "10.0" both select panel 10.
            If TxtOption.Text = 10 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText10.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 11 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText11.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 12 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText12.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 13 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText13.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 14 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText14.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 15 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText15.BackColor = ColorDialog1.Color
                End If
            End If
            ' Panel 16 is the last branch and matches the guard's upper limit of 17, exclusive.
            ' Adding a seventeenth panel needs both a new branch and a wider guard, or the prompt
            ' will reject the new number.
            If TxtOption.Text = 16 Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' If the dialog or the assignment throws, the empty Catch hides the error and
                    ' the panel keeps its old colour.
                    CreateText16.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sets the font of the Text1 control inside the panel chosen by TxtOption, using the font
    ''' picked in FontDialog1. Validation, the prompt and the branch-per-panel layout mirror the
    ''' colour handler. Any exception ends the handler silently in the empty Catch.
    ''' </summary>
    Private Sub chngPopTextfnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chngPopTextfnt.Click
        ' As in the colour handler, OrElse keeps the range tests away from text that is not a
        ' number, so such text reaches the prompt rather than the Catch.
        Try
            ' Numeric comparison of the text. Non-numeric or empty input gets the range prompt.
            ' Values from 1 up to but not including 17 pass, so 16.5 passes but matches no
            ' branch below.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 17) Then
                ' The prompt is the same as in the colour handler. If one message is edited, the
                ' other should change with it so both buttons give the same instruction.
                MsgBox("Enter the Text Number from: 1 - 16" & vbCr & "Entre el Número del Texto desde el: 1 - 16", MsgBoxStyle.Information, Nothing)
                ' Leaves before any font dialog is shown, so no Text1 font changes on invalid
                ' input.
                Return
            End If
            ' Numeric equality, as in the colour handler: "03" selects panel 3.
            If TxtOption.Text = 1 Then
                ' On Cancel, FontDialog1 is reset to its default settings and the panel's Text1
                ' keeps its font. The next opening does not start from the previously chosen font.
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    ' Only the inner Text1 control gets the new font. The panel's own Font
                    ' property is not touched here.
                    CreateText1.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 2 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText2.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 3 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText3.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 4 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText4.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 5 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText5.Text1.Font = FontDialog1.Font
                End If
            End If
            ' Worked case: TxtOption "6" fails the tests for 1 to 5, opens the font dialog here,
            ' and then fails the tests for 7 to 16. One click therefore sets at most one panel's
            ' font.
            If TxtOption.Text = 6 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText6.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 7 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText7.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 8 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText8.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 9 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText9.Text1.Font = FontDialog1.Font
                End If
            End If
            ' The comparison is numeric, so " 10" with a leading space selects this panel as well.
            If TxtOption.Text = 10 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText10.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 11 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText11.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 12 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText12.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 13 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText13.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 14 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText14.Text1.Font = FontDialog1.Font
                End If
            End If
            If TxtOption.Text = 15 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    CreateText15.Text1.Font = FontDialog1.Font
                End If
            End If
            ' This is the last branch. A value such as 16.5 passes the guard but matches no
            ' branch, so nothing opens and the handler simply returns.
            If TxtOption.Text = 16 Then
                If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    FontDialog1.Reset()
                Else
                    ' The FontDialog1.Font object is assigned directly to Text1. FontDialog1 is
                    ' shared by every panel, so the next font dialog opens with this font already
                    ' selected.
                    CreateText16.Text1.Font = FontDialog1.Font
                End If
            End If
        Catch
        End Try
    End Sub

End Class

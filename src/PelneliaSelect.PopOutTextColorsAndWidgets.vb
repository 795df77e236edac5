' Event handlers on PelneliaSelect that let the user style and fill fifteen numbered text windows,
' CreateText1 to CreateText15, and turn other forms and timers on or off. The two colour handlers
' and the text handler share one input, TxtOption. It must hold a number from 1 to 15, and it
' picks which CreateText window gets a colour from the shared ColorDialog1 or the text typed into
' ChngPoPoutTxt. Because ColorDialog1 is shared, a colour picked for one window is where the
' dialog starts next time, for either colour handler, until a cancel resets it. Each checkbox
' handler copies its CheckState onto other forms: it starts or stops two PlayerControl timers,
' shows or hides CPlayer and four CreatePic windows, or sets TopMost on the text windows. Every
' handler wraps its work in a Try whose Catch discards the exception, so a failure ends that
' handler partway through without any message.
Option Compare Text

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the ForeColor of the Text1 control inside the CreateText window that TxtOption names,
    ''' using a colour picked in ColorDialog1. The fifteen If blocks are separate tests, not ElseIf,
    ''' but TxtOption holds one number, so at most one matches and the dialog opens at most once per
    ''' click. A value that passes the range check but is not a whole number, such as 2.5, matches
    ''' no block. In that case no dialog opens and no message is shown.
    ''' </summary>
    Private Sub chngPopTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chngPopTextColor.Click
        ' This Catch has no variable and no body. Any exception raised while showing the dialog or
        ' assigning the colour ends the handler quietly and leaves the window as it was.
        Try
            ' This compares a string with a number, so the text is converted to Double first.
            ' Empty or non-numeric text gets the message too, before any conversion. Text such as
            ' "01" passes this check and selects window 1 below.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 16) Then
                ' Chr(13) is a carriage return, so the English and Spanish lines appear on
                ' separate lines of one box. Exit Sub then returns before ColorDialog1 can open.
                MsgBox("Enter the Text Number from: 1 - 15" & Chr(13) & "Entre el Número del Texto desde el: 1 - 15", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' These compare as numbers too, so "01" or " 1" selects window 1.
            If TxtOption.Text = 1 Then
                ' ShowDialog blocks until the user closes the dialog. Only a non-Cancel result
                ' reaches the assignment in the Else branch.
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ' Reset puts ColorDialog1 back to its defaults, with black as the selected
                    ' colour. After a cancel, the next dialog for any window therefore opens on
                    ' black, while after OK the chosen colour stays and is the next starting
                    ' colour.
                    ColorDialog1.Reset()
                Else
                    ' The colour goes on the Text1 control inside the window. The window's own
                    ' ForeColor is not changed.
                    CreateText1.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            ' Blocks 2 to 15 repeat this shape. Each one writes only to the CreateText window
            ' whose number matches TxtOption.
            If TxtOption.Text = 2 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText2.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 3 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText3.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 4 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText4.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 5 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText5.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 6 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText6.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 7 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText7.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 8 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText8.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 9 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText9.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 10 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText10.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 11 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText11.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 12 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText12.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 13 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText13.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 14 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText14.Text1.ForeColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 15 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText15.Text1.ForeColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same path as the foreground handler: guard, one matching block, dialog, then
    ''' Reset on cancel or assign on OK. The difference is that the colour goes to the CreateText
    ''' window's own BackColor rather than its Text1 control.
    ''' </summary>
    Private Sub chngPopTextBckgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chngPopTextBckgColor.Click
        ' As in the foreground handler, any exception is swallowed and the target window keeps its
        ' previous background.
        Try
            ' Same numeric check as the text colour handler. Empty or non-numeric input gets the
            ' message too, and "01" selects window 1.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 16) Then
                MsgBox("Enter the Text Number from: 1 - 15" & Chr(13) & "Entre el Número del Texto desde el: 1 - 15", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Worked example: TxtOption "3" passes the guard, because 3 is at least 1 and below
            ' 16. It fails the tests for 1 and 2, and at the block for 3 it opens the dialog and
            ' colours CreateText3 only.
            If TxtOption.Text = 1 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    ' This sets BackColor on the whole CreateText window, unlike the ForeColor
                    ' handler above, which targets Text1.
                    CreateText1.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 2 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText2.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 3 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText3.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 4 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText4.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 5 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText5.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 6 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText6.BackColor = ColorDialog1.Color
                End If
            End If

            If TxtOption.Text = 7 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText7.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 8 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText8.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 9 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText9.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 10 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText10.BackColor = ColorDialog1.Color
                End If
            End If

            If TxtOption.Text = 11 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText11.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 12 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText12.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 13 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText13.BackColor = ColorDialog1.Color
                End If
            End If
            If TxtOption.Text = 14 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText14.BackColor = ColorDialog1.Color
                End If
            End If

            If TxtOption.Text = 15 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreateText15.BackColor = ColorDialog1.Color
                End If
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Makes PlayerControl.Timer368 follow the checkbox: checking starts it and unchecking stops
    ''' it. Calling Start on a running Timer, or Stop on a stopped one, leaves it as it is, so
    ''' repeated toggles do no further harm.
    ''' </summary>
    Private Sub TextsMoving_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextsMoving.CheckedChanged
        Try
            ' Only Checked starts the timer. An Indeterminate state, possible if the box is
            ' three-state, falls into the Else branch and stops it.
            If TextsMoving.CheckState = CheckState.Checked Then
                PlayerControl.Timer368.Start()
            Else
                PlayerControl.Timer368.Stop()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change to ChngPoPoutTxt and copies its whole text into Text1 of the window
    ''' TxtOption selects, so the target updates live while the user types. Changing TxtOption later
    ''' does not move text already written. The next edit writes the full text to the newly chosen
    ''' window, and the old window keeps its last value.
    ''' </summary>
    Private Sub ChngPoPoutTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngPoPoutTxt.TextChanged
        Try
            ' If TxtOption is out of range, empty or non-numeric, this message box appears again
            ' on each keystroke and the edit is dropped.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 16) Then
                MsgBox("Enter Text to change from: 1 - 15" & Chr(13) & "Entre el Texto a cambiar desde el: 1 - 15", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' As in the colour handlers, these comparisons are numeric. For example, "01"
            ' converts to 1 and updates window 1.
            If TxtOption.Text = 1 Then
                ' The assignment replaces Text1's text entirely, so clearing ChngPoPoutTxt also
                ' clears the target window's text.
                CreateText1.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 2 Then
                CreateText2.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 3 Then
                CreateText3.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 4 Then
                CreateText4.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 5 Then
                CreateText5.Text1.Text = ChngPoPoutTxt.Text
            End If

            If TxtOption.Text = 6 Then
                CreateText6.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 7 Then
                CreateText7.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 8 Then
                CreateText8.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 9 Then
                CreateText9.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 10 Then
                CreateText10.Text1.Text = ChngPoPoutTxt.Text
            End If

            If TxtOption.Text = 11 Then
                CreateText11.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 12 Then
                CreateText12.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 13 Then
                CreateText13.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 14 Then
                CreateText14.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 15 Then
                CreateText15.Text1.Text = ChngPoPoutTxt.Text
            End If
            If TxtOption.Text = 16 Then
                CreateText16.Text1.Text = ChngPoPoutTxt.Text
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the CPlayer form with the checkbox. WindowState is set to Normal in both
    ''' branches, so a minimized CPlayer comes back at normal size when shown and is left Normal
    ''' when hidden, ready for the next show.
    ''' </summary>
    Private Sub ActvDJWidget_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActvDJWidget.CheckedChanged
        Try
            ' As with the timers, only Checked counts as on; Indeterminate goes to the hiding
            ' branch.
            If ActvDJWidget.CheckState = CheckState.Checked Then
                CPlayer.Visible = True
                ' The form is made visible first, then restored and put on top. It therefore
                ' appears un-minimized and stays above windows that are not TopMost while the box
                ' is checked.
                CPlayer.WindowState = FormWindowState.Normal
                CPlayer.TopMost = True
            Else
                CPlayer.Visible = False
                CPlayer.WindowState = FormWindowState.Normal
                CPlayer.TopMost = False
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides four picture windows, CreatePic9, CreatePic14, CreatePic15 and CreatePic16,
    ''' together with Panel1 to Panel4 on each. The two branches are exact opposites. Checking sets
    ''' each window visible, Normal and TopMost with its panels shown, and unchecking sets it
    ''' hidden, Minimized and not TopMost with its panels hidden.
    ''' </summary>
    Private Sub ActvFrameWidgets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActvFrameWidgets.CheckedChanged
        Try
            If ActvFrameWidgets.CheckState = CheckState.Checked Then

                ' Visibility is set first, then window state, then TopMost, for all four windows
                ' in turn.
                CreatePic9.Visible = True
                CreatePic14.Visible = True
                CreatePic15.Visible = True
                CreatePic16.Visible = True

                CreatePic9.WindowState = FormWindowState.Normal
                CreatePic14.WindowState = FormWindowState.Normal
                CreatePic15.WindowState = FormWindowState.Normal
                CreatePic16.WindowState = FormWindowState.Normal

                CreatePic9.TopMost = True
                CreatePic14.TopMost = True
                CreatePic15.TopMost = True
                CreatePic16.TopMost = True

                ' Showing the panels again undoes the Else branch, which hides all sixteen panels.
                ' Without these lines the windows would come back with the panels the Else branch
                ' hid.
                CreatePic9.Panel1.Visible = True
                CreatePic9.Panel2.Visible = True
                CreatePic9.Panel3.Visible = True
                CreatePic9.Panel4.Visible = True

                CreatePic14.Panel1.Visible = True
                CreatePic14.Panel2.Visible = True
                CreatePic14.Panel3.Visible = True
                CreatePic14.Panel4.Visible = True

                CreatePic15.Panel1.Visible = True
                CreatePic15.Panel2.Visible = True
                CreatePic15.Panel3.Visible = True
                CreatePic15.Panel4.Visible = True

                CreatePic16.Panel1.Visible = True
                CreatePic16.Panel2.Visible = True
                CreatePic16.Panel3.Visible = True
                CreatePic16.Panel4.Visible = True
            Else
                ' Hiding covers only these four CreatePic windows; no other picture window is
                ' changed here.
                CreatePic9.Visible = False
                CreatePic14.Visible = False
                CreatePic15.Visible = False
                CreatePic16.Visible = False

                ' The windows are minimized on hide, and the checked branch restores them to
                ' Normal, so each re-show brings them back at normal size.
                CreatePic9.WindowState = FormWindowState.Minimized
                CreatePic14.WindowState = FormWindowState.Minimized
                CreatePic15.WindowState = FormWindowState.Minimized
                CreatePic16.WindowState = FormWindowState.Minimized

                CreatePic9.TopMost = False
                CreatePic14.TopMost = False
                CreatePic15.TopMost = False
                CreatePic16.TopMost = False

                CreatePic9.Panel1.Visible = False
                CreatePic9.Panel2.Visible = False
                CreatePic9.Panel3.Visible = False
                CreatePic9.Panel4.Visible = False

                CreatePic14.Panel1.Visible = False
                CreatePic14.Panel2.Visible = False
                CreatePic14.Panel3.Visible = False
                CreatePic14.Panel4.Visible = False

                CreatePic15.Panel1.Visible = False
                CreatePic15.Panel2.Visible = False
                CreatePic15.Panel3.Visible = False
                CreatePic15.Panel4.Visible = False

                CreatePic16.Panel1.Visible = False
                CreatePic16.Panel2.Visible = False
                CreatePic16.Panel3.Visible = False
                CreatePic16.Panel4.Visible = False

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking makes all fifteen CreateText windows TopMost and restores any minimized ones to
    ''' Normal. Unchecking clears only TopMost and leaves window state alone. Visible is not set in
    ''' either branch, so a hidden text window stays hidden either way.
    ''' </summary>
    Private Sub TxtTopMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTopMode.CheckedChanged
        Try
            If TxtTopMode.CheckState = CheckState.Checked Then
                CreateText1.TopMost = True
                CreateText2.TopMost = True
                CreateText3.TopMost = True
                CreateText4.TopMost = True
                CreateText5.TopMost = True

                CreateText6.TopMost = True
                CreateText7.TopMost = True
                CreateText8.TopMost = True
                CreateText9.TopMost = True
                CreateText10.TopMost = True

                CreateText11.TopMost = True
                CreateText12.TopMost = True
                CreateText13.TopMost = True
                CreateText14.TopMost = True
                CreateText15.TopMost = True

                ' Restoring to Normal brings back any text window the user minimized, so after
                ' checking, all fifteen sit on top at normal size.
                CreateText1.WindowState = FormWindowState.Normal
                CreateText2.WindowState = FormWindowState.Normal
                CreateText3.WindowState = FormWindowState.Normal
                CreateText4.WindowState = FormWindowState.Normal
                CreateText5.WindowState = FormWindowState.Normal

                CreateText6.WindowState = FormWindowState.Normal
                CreateText7.WindowState = FormWindowState.Normal
                CreateText8.WindowState = FormWindowState.Normal
                CreateText9.WindowState = FormWindowState.Normal
                CreateText10.WindowState = FormWindowState.Normal

                CreateText11.WindowState = FormWindowState.Normal
                CreateText12.WindowState = FormWindowState.Normal
                CreateText13.WindowState = FormWindowState.Normal
                CreateText14.WindowState = FormWindowState.Normal
                CreateText15.WindowState = FormWindowState.Normal
            Else
                ' This branch does not touch WindowState, so windows keep whatever size state they
                ' had while on top.
                CreateText1.TopMost = False
                CreateText2.TopMost = False
                CreateText3.TopMost = False
                CreateText4.TopMost = False
                CreateText5.TopMost = False

                CreateText6.TopMost = False
                CreateText7.TopMost = False
                CreateText8.TopMost = False
                CreateText9.TopMost = False
                CreateText10.TopMost = False

                CreateText11.TopMost = False
                CreateText12.TopMost = False
                CreateText13.TopMost = False
                CreateText14.TopMost = False
                CreateText15.TopMost = False
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Makes PlayerControl.Timer365 follow the checkbox: checking starts it and unchecking stops
    ''' it, like the Timer368 handler.
    ''' </summary>
    Private Sub TxtWebLinks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtWebLinks.CheckedChanged
        Try
            ' Only Checked starts the timer. Unchecked and Indeterminate both stop it.
            If TxtWebLinks.CheckState = CheckState.Checked Then
                PlayerControl.Timer365.Start()
            Else
                PlayerControl.Timer365.Stop()
            End If

        Catch ex As Exception
        End Try
    End Sub

End Class

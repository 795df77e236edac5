' Each click handler here opens the shared ColorDialog1 and, once the user confirms a color,
' applies it to a matching favoriteS control and stores it in a matching My.Settings entry, saving
' right away. The text-color handlers (ForeColor, PlnamSColorN) cover favoriteS11 through
' favoriteS26. The background handlers (BackColor, PlnamSBgColorN) cover favoriteS1 through
' favoriteS26. The number N in a handler's name selects both the control and the settings key.
' Because ColorDialog1 is shared, a confirmed color stays in it for the next handler, while
' cancelling calls Reset so the next opening starts from the dialog's defaults. Every handler
' wraps its steps in an empty Catch, so any exception ends the click without a message.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The trailing 11 ties three things together: this handler writes favoriteS11.ForeColor and
    ''' PlnamSColor11. Copying a handler to add another slot means changing the control name, the
    ''' settings key and the Handles target together.
    ''' </summary>
    Private Sub PNameSTColor11_Click(sender As Object, e As EventArgs) Handles PNameSTColor11.Click
        Try
            ' ShowDialog blocks until the dialog closes, and any result other than Cancel is taken
            ' as a confirmed pick, so the Else branch runs for OK.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Reset restores the dialog's options to their defaults, including Color, so a
                ' cancelled pick does not leave the last confirmed color preselected for the next
                ' handler that opens ColorDialog1.
                ColorDialog1.Reset()
                ' Returning before any assignment means a cancel leaves both the control and the
                ' stored PlnamSColor11 exactly as they were.
                Exit Sub
            Else
                ' The control is recolored before the setting is touched. If the settings
                ' assignment or Save throws, the empty Catch swallows it, and the new color stays
                ' on screen for this session only.
                favoriteS11.ForeColor = ColorDialog1.Color
                ' Assigning a My.Settings property only changes the in-memory value; nothing
                ' reaches the user settings file until Save is called.
                My.Settings.PlnamSColor11 = ColorDialog1.Color
                ' Saving on every confirmed pick persists each color on its own, rather than
                ' batching all the changes for a later point such as form close.
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor12_Click(sender As Object, e As EventArgs) Handles PNameSTColor12.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS12.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor12 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' The Handles clause binds this method to PNameSTColor13's Click event, so renaming that
    ''' control means changing this clause along with it.
    ''' </summary>
    Private Sub PNameSTColor13_Click(sender As Object, e As EventArgs) Handles PNameSTColor13.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS13.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor13 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Worked case: the user picks a color and clicks OK here. favoriteS14.ForeColor and
    ''' PlnamSColor14 both take that color, and ColorDialog1 keeps it, so opening PNameSTbGColor14
    ''' next shows the same color preselected.
    ''' </summary>
    Private Sub PNameSTColor14_Click(sender As Object, e As EventArgs) Handles PNameSTColor14.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS14.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor14 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor15_Click(sender As Object, e As EventArgs) Handles PNameSTColor15.Click
        Try
            ' Because the Cancel test comes first, backing out writes nothing, and PlnamSColor15
            ' keeps whatever value it held before.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS15.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor15 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor16_Click(sender As Object, e As EventArgs) Handles PNameSTColor16.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Only the text color changes here. The BackColor of favoriteS16 is handled
                ' separately by PNameSTbGColor16_Click, so the two colors of one control can be
                ' chosen independently.
                favoriteS16.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor16 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor17_Click(sender As Object, e As EventArgs) Handles PNameSTColor17.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS17.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor17 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Same sequence for slot 18: show the dialog, then either reset and leave, or recolor
    ''' favoriteS18 and persist PlnamSColor18.
    ''' </summary>
    Private Sub PNameSTColor18_Click(sender As Object, e As EventArgs) Handles PNameSTColor18.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS18.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor18 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor19_Click(sender As Object, e As EventArgs) Handles PNameSTColor19.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS19.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor19 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor20_Click(sender As Object, e As EventArgs) Handles PNameSTColor20.Click
        Try
            ' The dialog is modal, so the user cannot click another color button while it is open.
            ' That means two handlers never use ColorDialog1 at the same time.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS20.ForeColor = ColorDialog1.Color
                ' PlnamSColor20 must hold a Color value, because it receives ColorDialog1.Color
                ' directly with no conversion step in this code.
                My.Settings.PlnamSColor20 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor21_Click(sender As Object, e As EventArgs) Handles PNameSTColor21.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS21.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor21 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor22_Click(sender As Object, e As EventArgs) Handles PNameSTColor22.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' If favoriteS22 has been disposed or the dialog fails, the exception is caught
                ' and discarded, and neither the control nor the setting is guaranteed to change.
                favoriteS22.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor22 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor23_Click(sender As Object, e As EventArgs) Handles PNameSTColor23.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS23.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor23 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor24_Click(sender As Object, e As EventArgs) Handles PNameSTColor24.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' The order matters for what ends up persisted. Only a pick that gets past the
                ' ForeColor assignment reaches PlnamSColor24 and Save.
                favoriteS24.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor24 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTColor25_Click(sender As Object, e As EventArgs) Handles PNameSTColor25.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS25.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor25 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' This is the last text-color handler; its slot 26 matches the highest background slot further
    ''' down.
    ''' </summary>
    Private Sub PNameSTColor26_Click(sender As Object, e As EventArgs) Handles PNameSTColor26.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS26.ForeColor = ColorDialog1.Color
                My.Settings.PlnamSColor26 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' The background handlers repeat the text-color pattern but write BackColor and the
    ''' PlnamSBgColorN keys, and they start at slot 1 instead of 11.
    ''' </summary>
    Private Sub PNameSTbGColor1_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor1.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Worked case: confirming a color here sets favoriteS1's background.
                ' PlnamSBgColor1 stores it, and any PlnamSColor key is untouched.
                favoriteS1.BackColor = ColorDialog1.Color
                ' Background colors use their own PlnamSBgColor keys, so storing a background
                ' never overwrites a control's saved text color.
                My.Settings.PlnamSBgColor1 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor2_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor2.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS2.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor2 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor3_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor3.Click
        Try
            ' A Cancel result also covers closing the dialog with its window button or Escape. In
            ' every such case ColorDialog1.Color falls back to the default through Reset.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS3.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor3 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor4_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor4.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS4.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor4 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor5_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor5.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' After a confirmed pick nothing resets the dialog, so the next color button
                ' opened starts from this color instead of the default.
                favoriteS5.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor5 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor6_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor6.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS6.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor6 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor7_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor7.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS7.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor7 = ColorDialog1.Color
                ' Save runs once per click, so each confirmed background is written to disk even
                ' if the form is closed abnormally afterwards.
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor8_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor8.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS8.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor8 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor9_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor9.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' The control change and the setting change are not atomic. A failure inside Save
                ' leaves favoriteS9 recolored while the stored PlnamSBgColor9 may still hold the
                ' old value.
                favoriteS9.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor9 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor10_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor10.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS10.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor10 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor11_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor11.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' favoriteS11 has both a text handler and this background handler, and the two
                ' keep separate settings keys for the same control.
                favoriteS11.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor11 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor12_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor12.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS12.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor12 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor13_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor13.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS13.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor13 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor14_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor14.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Exit Sub inside the Try only ends the handler. No Finally block exists, so
                ' nothing else runs after a cancel.
                favoriteS14.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor14 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor15_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor15.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS15.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor15 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor16_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor16.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS16.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor16 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor17_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor17.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Slot 17 follows the same mapping: button PNameSTbGColor17, control favoriteS17,
                ' key PlnamSBgColor17.
                favoriteS17.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor17 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor18_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor18.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS18.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor18 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor19_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor19.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS19.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor19 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor20_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor20.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' The handler has no return value or shared field of its own. Its only lasting
                ' effects are favoriteS20's BackColor, the PlnamSBgColor20 setting and the Color
                ' left in ColorDialog1.
                favoriteS20.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor20 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor21_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor21.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS21.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor21 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor22_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor22.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS22.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor22 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor23_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor23.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Choosing the same color twice simply writes the same value again and saves;
                ' nothing checks whether it changed.
                favoriteS23.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor23 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor24_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor24.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS24.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor24 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    Private Sub PNameSTbGColor25_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor25.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS25.BackColor = ColorDialog1.Color
                My.Settings.PlnamSBgColor25 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' This is the final background handler. Adding slot 27 would need a new button, a favoriteS27
    ''' control and a PlnamSBgColor27 setting, plus a handler wired through Handles like this one.
    ''' </summary>
    Private Sub PNameSTbGColor26_Click(sender As Object, e As EventArgs) Handles PNameSTbGColor26.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                favoriteS26.BackColor = ColorDialog1.Color
                ' The key matches slot 26, the highest number used by both handler groups in this
                ' class.
                My.Settings.PlnamSBgColor26 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

End Class

Option Compare Text

Imports System.Timers
Imports System.Threading
Imports System.Net.Mail


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick re-reads mTextTime1 as whole seconds and multiplies by 1000, so "5" becomes 5000
    ''' ms. The new interval applies from the next tick, which means the first tick still uses the
    ''' interval the timer already had.
    ''' </summary>
    Sub Timer172_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer172.Tick
        'Internal code to move label to random position
        Try
            ' Only a checked BouncingT1 moves the caption; otherwise the timer keeps firing, doing
            ' nothing, and the interval is not re-read. Text that CInt cannot convert, a value of
            ' 0 or less (Interval must be at least 1), or more than 2147483 seconds (Integer
            ' overflow on the multiply) throws; the old interval is then kept and the caption
            ' still moves.
            If BouncingT1.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer172.Interval = CInt(mTextTime1.Text) * 1000
                Catch
                End Try

                ' Next(0, 900) returns 0 to 899, so each coordinate below has the form a + b - c
                ' and ranges from -899 to 1798; for example, 400 + 300 - 500 gives 200. Negative
                ' values place the caption partly or wholly above or left of its container.
                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText1.Location = New System.Drawing.Point(trnd1 + trnd3 - trnd5, trnd2 - trnd4 + trnd6)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer172_Tick for caption 2, driven by BouncingT2 and mTextTime2. Only the mix
    ''' of draws in the Point differs, with the same -899 to 1798 range on each axis.
    ''' </summary>
    Sub Timer173_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer173.Tick
        'Internal code to move label to random position
        Try
            If BouncingT2.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer173.Interval = CInt(mTextTime2.Text) * 1000
                Catch
                End Try

                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText2.Location = New System.Drawing.Point(trnd1 + trnd2 - trnd5, trnd2 - trnd3 + trnd6)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer172_Tick for caption 3, driven by BouncingT3 and mTextTime3.
    ''' </summary>
    Sub Timer174_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer174.Tick
        'Internal code to move label to random position
        Try
            If BouncingT3.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer174.Interval = CInt(mTextTime3.Text) * 1000
                Catch
                End Try

                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText3.Location = New System.Drawing.Point(trnd2 + trnd3 - trnd1, trnd5 - trnd4 + trnd6)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer172_Tick for caption 4, driven by BouncingT4 and mTextTime4.
    ''' </summary>
    Sub Timer175_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer175.Tick
        'Internal code to move label to random position
        Try
            If BouncingT4.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer175.Interval = CInt(mTextTime4.Text) * 1000
                Catch
                End Try

                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText4.Location = New System.Drawing.Point(trnd6 + trnd3 - trnd5, trnd1 - trnd4 + trnd6)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' ColorDialog1 is shared by every caption. Reset on Cancel returns it to its defaults, so the
    ''' next caption's dialog does not open on a colour picked here.
    ''' </summary>
    Sub sMtFBackColor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor1.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText1.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor1 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFBackColor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor2.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText2.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor2 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFBackColor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor3.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText3.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor3 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFBackColor4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor4.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText4.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor4 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Must use the same size as gotoAmnu1_Click so the panel looks the same from either button.
    ''' </summary>
    Sub gotoAmnu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gotoAmnu2.Click
        'Bings forwars options menu for text effects
        Try
            Me.TextActionsPanel.Size = New System.Drawing.Size(593, 605)

            Me.TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Sub sMtFontColor5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor5.Click
        'Sets the text color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText5.ForeColor = ColorDialog1.Color
                My.Settings.BtextColor5 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFontColor6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor6.Click
        'Sets the text color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText6.ForeColor = ColorDialog1.Color
                My.Settings.BtextColor6 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFontColor7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor7.Click
        'Sets the text color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText7.ForeColor = ColorDialog1.Color
                My.Settings.BtextColor7 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFontColor8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontColor8.Click
        'Sets the text color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText8.ForeColor = ColorDialog1.Color
                My.Settings.BtextColor8 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFBackColor5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor5.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText5.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor5 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFBackColor6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor6.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText6.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor6 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFBackColor7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor7.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText7.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor7 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFBackColor8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFBackColor8.Click
        'Sets the text back color
        Try
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                MovingText8.BackColor = ColorDialog1.Color
                My.Settings.BtextBkColor8 = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' FontDialog1 is shared by every caption; Reset on Cancel stops this choice carrying into the
    ''' next caption's dialog. Nothing is saved on Cancel.
    ''' </summary>
    Sub sMtFontSize5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize5.Click
        'Sets the text font
        Try
            If (FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                FontDialog1.Reset()
            Else
                MovingText5.Font = FontDialog1.Font
                My.Settings.BTextFont5 = FontDialog1.Font
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFontSize6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize6.Click
        'Sets the text font
        Try
            If (FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                FontDialog1.Reset()
            Else
                MovingText6.Font = FontDialog1.Font
                My.Settings.BTextFont6 = FontDialog1.Font
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFontSize7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize7.Click
        'Sets the text font
        Try
            If (FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                FontDialog1.Reset()
            Else
                MovingText7.Font = FontDialog1.Font
                My.Settings.BTextFont7 = FontDialog1.Font
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    Sub sMtFontSize8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMtFontSize8.Click
        'Sets the text font
        Try
            If (FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                FontDialog1.Reset()
            Else
                MovingText8.Font = FontDialog1.Font
                My.Settings.BTextFont8 = FontDialog1.Font
                My.Settings.Save()
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Stores the input as it stands, an empty string included, and writes the settings file at
    ''' once.
    ''' </summary>
    Sub MtSave5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave5.Click
        Try
            'Saves text information
            My.Settings.BmovText5 = mTextInput5.Text
            My.Settings.Save()
        Catch : End Try
    End Sub

    Sub MtSave6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave6.Click
        Try
            'Saves text information
            My.Settings.BmovText6 = mTextInput6.Text
            My.Settings.Save()
        Catch : End Try
    End Sub

    Sub MtSave7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave7.Click
        Try
            'Saves text information
            My.Settings.BmovText7 = mTextInput7.Text
            My.Settings.Save()
        Catch : End Try
    End Sub

    Sub MtSave8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtSave8.Click
        Try
            'Saves text information
            My.Settings.BmovText8 = mTextInput8.Text
            My.Settings.Save()
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer172_Tick for caption 5, driven by BouncingT5 and mTextTime5.
    ''' </summary>
    Sub Timer176_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer176.Tick
        'Internal code to move label to random position
        Try
            If BouncingT5.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer176.Interval = CInt(mTextTime5.Text) * 1000
                Catch
                End Try

                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText5.Location = New System.Drawing.Point(trnd4 + trnd3 - trnd5, trnd6 - trnd4 + trnd2)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer172_Tick for caption 6, driven by BouncingT6 and mTextTime6.
    ''' </summary>
    Sub Timer177_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer177.Tick
        'Internal code to move label to random position
        Try
            If BouncingT6.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer177.Interval = CInt(mTextTime6.Text) * 1000
                Catch
                End Try

                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText6.Location = New System.Drawing.Point(trnd2 + trnd3 - trnd5, trnd6 - trnd4 + trnd1)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer172_Tick for caption 7, driven by BouncingT7 and mTextTime7.
    ''' </summary>
    Sub Timer178_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer178.Tick
        'Internal code to move label to random position
        Try
            If BouncingT7.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer178.Interval = CInt(mTextTime7.Text) * 1000
                Catch
                End Try

                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText7.Location = New System.Drawing.Point(trnd5 + trnd4 - trnd3, trnd2 - trnd1 + trnd6)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer172_Tick for caption 8, driven by BouncingT8 and mTextTime8.
    ''' </summary>
    Sub Timer179_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer179.Tick
        'Internal code to move label to random position
        Try
            If BouncingT8.CheckState = CheckState.Checked Then
                'When all conditions are met, we set the timer to the entered interval
                Try
                    Timer179.Interval = CInt(mTextTime8.Text) * 1000
                Catch
                End Try

                Dim trnd1, trnd2, trnd3, trnd4, trnd5, trnd6 As Integer 'Number innitiator
                Dim rnd11, rnd12, rnd13, rnd14, rnd15, rnd16 As New Random(Guid.NewGuid().GetHashCode()) 'You need more than 1 new random

                'Get random number
                trnd1 = rnd11.Next(0, 900)
                trnd2 = rnd12.Next(0, 900)
                trnd3 = rnd11.Next(0, 900)
                trnd4 = rnd12.Next(0, 900)
                trnd5 = rnd11.Next(0, 900)
                trnd6 = rnd12.Next(0, 900)

                'Moves the labelicon to a random place
                MovingText8.Location = New System.Drawing.Point(trnd1 + trnd2 - trnd3, trnd4 - trnd6 + trnd5)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Updates the label on every keystroke for display only; nothing is written to settings here.
    ''' </summary>
    Sub mTextInput1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput1.TextChanged
        Try
            'Displays text information
            MovingText1.Text = mTextInput1.Text
        Catch : End Try
    End Sub

    Sub mTextInput2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput2.TextChanged
        Try
            'Displays text information
            MovingText2.Text = mTextInput2.Text
        Catch : End Try
    End Sub

    Sub mTextInput3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput3.TextChanged
        Try
            'Displays text information
            MovingText3.Text = mTextInput3.Text
        Catch : End Try
    End Sub

    Sub mTextInput4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput4.TextChanged
        Try
            'Displays text information
            MovingText4.Text = mTextInput4.Text
        Catch : End Try
    End Sub

    Sub mTextInput5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput5.TextChanged
        Try
            'Displays text information
            MovingText5.Text = mTextInput5.Text
        Catch : End Try
    End Sub

    Sub mTextInput6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput6.TextChanged
        Try
            'Displays text information
            MovingText6.Text = mTextInput6.Text
        Catch : End Try
    End Sub

    Sub mTextInput7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput7.TextChanged
        Try
            'Displays text information
            MovingText7.Text = mTextInput7.Text
        Catch : End Try
    End Sub

    Sub mTextInput8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTextInput8.TextChanged
        Try
            'Displays text information
            MovingText8.Text = mTextInput8.Text
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Any edit, clearing included, ticks CodePlay1 and mirrors the text. CodePlay1 is ticked
    ''' before the copy, so anything reacting to it runs before TAtextOptInput1 is updated.
    ''' </summary>
    Sub ActionCode1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode1.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked

            TAtextOptInput1.Text = ActionCode1.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The panel is shrunk to 0 by 0 as well as hidden. Both open buttons must restore the size
    ''' before showing it, or it would reappear with no area.
    ''' </summary>
    Sub ActionsPanelClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionsPanelClose.Click
        'Closes the options panel for editing Text
        Try
            Me.TextActionsPanel.Size = New System.Drawing.Size(0, 0)
            Me.TextActionsPanel.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Must use the same size as gotoAmnu2_Click so the panel looks the same from either button.
    ''' </summary>
    Sub gotoAmnu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gotoAmnu1.Click
        'Bings forwars options menu for text effects
        Try
            Me.TextActionsPanel.Size = New System.Drawing.Size(593, 605)

            Me.TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Indeterminate counts as not checked here and hides the caption.
    ''' </summary>
    Sub MtVlabelChk5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk5.CheckedChanged
        'Checks wherever to show or not the label
        Try
            If MtVlabelChk5.CheckState = CheckState.Checked Then
                ' An empty input leaves the label's previous text in place instead of blanking it.
                If mTextInput5.Text = "" Then 'Do nothing
                Else
                    MovingText5.Text = mTextInput5.Text
                End If

                MovingText5.Visible = True
            Else
                MovingText5.Visible = False
                ' Indeterminate is forced to Unchecked here. That raises CheckedChanged once more,
                ' which re-enters this branch and stops because the state no longer changes.
                MtVlabelChk5.CheckState = CheckState.Unchecked

            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same rules as MtVlabelChk5_CheckedChanged for caption 6.
    ''' </summary>
    Sub MtVlabelChk6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk6.CheckedChanged
        'Checks wherever to show or not the label
        Try
            If MtVlabelChk6.CheckState = CheckState.Checked Then
                If mTextInput6.Text = "" Then 'Do nothing
                Else
                    MovingText6.Text = mTextInput6.Text
                End If

                MovingText6.Visible = True
            Else
                MovingText6.Visible = False
                MtVlabelChk6.CheckState = CheckState.Unchecked

            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same rules as MtVlabelChk5_CheckedChanged for caption 7.
    ''' </summary>
    Sub MtVlabelChk7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk7.CheckedChanged
        'Checks wherever to show or not the label
        Try
            If MtVlabelChk7.CheckState = CheckState.Checked Then
                If mTextInput7.Text = "" Then 'Do nothing
                Else
                    MovingText7.Text = mTextInput7.Text
                End If

                MovingText7.Visible = True
            Else
                MovingText7.Visible = False
                MtVlabelChk7.CheckState = CheckState.Unchecked

            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same rules as MtVlabelChk5_CheckedChanged for caption 8.
    ''' </summary>
    Sub MtVlabelChk8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtVlabelChk8.CheckedChanged
        'Checks wherever to show or not the label
        Try
            If MtVlabelChk8.CheckState = CheckState.Checked Then
                If mTextInput8.Text = "" Then 'Do nothing
                Else
                    MovingText8.Text = mTextInput8.Text
                End If

                MovingText8.Visible = True
            Else
                MovingText8.Visible = False
                MtVlabelChk8.CheckState = CheckState.Unchecked

            End If
        Catch : End Try
    End Sub

    Sub GlobalFGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalFGroup.Click
        'This will be the delete button, when no other functions will conjure
        Try
            GlobalFGroup.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' MouseHover fires once the pointer rests on the group, so it is usually hidden here before a
    ''' click can reach GlobalFGroup_Click.
    ''' </summary>
    Sub GlobalFGroup_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalFGroup.MouseHover
        'This will be the delete button, when no other functions will conjure
        Try
            GlobalFGroup.Visible = False
        Catch ex As Exception

        End Try
    End Sub

End Class

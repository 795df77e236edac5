' Hides a chosen picture panel or text item on the CreatePic1 form, using a number typed on this
' form, and opens or restores the RandomCreate form. The two hiding handlers follow the same path.
' Each reads the number as text, checks it against a range and shows a bilingual message when it
' falls outside. It then compares the text in turn with every whole number in the range and hides
' only the control whose number matches. No fields hold state between clicks, and each handler
' ends in an empty Catch, so any error stops the click silently.
Partial Public Class PictureFrameSizer
    Inherits Form

    ''' <summary>
    ''' Runs when PictureBoxHider is clicked and hides picture panel N on CreatePic1, where N is the
    ''' whole number typed in PicClos. For example, "7" passes the range check because 7 is not
    ''' below 1 and not 51 or above. In the Else branch only the seventh comparison matches, so only
    ''' picpanel7 is hidden, and the other 49 tests change nothing.
    ''' </summary>
    Private Sub PictureBoxViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxHider.Click
        ' The Catch takes no exception variable and has no body, so a failure in a conversion or
        ' in a Hide call ends the handler with no message. Any panel already hidden stays hidden.
        Try
            ' The text is converted to a number for each comparison. Text that is not numeric
            ' gets the message too, and nothing is hidden. A value such as 2.5 passes this range
            ' check but equals none of the whole numbers below, so it also hides nothing.
            If Not IsNumeric(PicClos.Text) OrElse (PicClos.Text < 1 Or PicClos.Text >= 51) Then
                ' Chr(13) breaks the message onto two lines, with the English prompt first and the
                ' Spanish one below it. The range in the text, 1 to 50, matches the test above: 50
                ' is accepted and 51 is rejected by the ">= 51" check.
                MsgBox("Enter Picture in Picture Number from: 1 - 50" & Chr(13) & "Entre el número del Cuadro de Fotografía en Fotografía desde el: 1 - 50", MsgBoxStyle.Information)
            Else
                ' These comparisons run only in the Else branch, so an out-of-range number never
                ' reaches them, unlike in InsideTxtCloser_Click below. Each test converts
                ' PicClos.Text to a number again. All fifty tests run even after one has matched.
                If PicClos.Text = 1 Then
                    ' Hide sets the panel's Visible to False but does not remove or dispose it, so
                    ' the panel keeps its contents. Hiding a panel that is already hidden has no
                    ' further effect.
                    CreatePic1.picpanel1.Hide()
                End If
                If PicClos.Text = 2 Then
                    CreatePic1.picpanel2.Hide()
                End If
                If PicClos.Text = 3 Then
                    CreatePic1.picpanel3.Hide()
                End If
                If PicClos.Text = 4 Then
                    CreatePic1.picpanel4.Hide()
                End If
                If PicClos.Text = 5 Then
                    CreatePic1.picpanel5.Hide()
                End If
                If PicClos.Text = 6 Then
                    CreatePic1.picpanel6.Hide()
                End If
                If PicClos.Text = 7 Then
                    CreatePic1.picpanel7.Hide()
                End If
                If PicClos.Text = 8 Then
                    CreatePic1.picpanel8.Hide()
                End If
                If PicClos.Text = 9 Then
                    CreatePic1.picpanel9.Hide()
                End If
                If PicClos.Text = 10 Then
                    CreatePic1.picpanel10.Hide()
                End If
                If PicClos.Text = 11 Then
                    CreatePic1.picpanel11.Hide()
                End If
                If PicClos.Text = 12 Then
                    CreatePic1.picpanel12.Hide()
                End If
                If PicClos.Text = 13 Then
                    CreatePic1.picpanel13.Hide()
                End If
                If PicClos.Text = 14 Then
                    CreatePic1.picpanel14.Hide()
                End If
                If PicClos.Text = 15 Then
                    CreatePic1.picpanel15.Hide()
                End If
                If PicClos.Text = 16 Then
                    CreatePic1.picpanel16.Hide()
                End If
                If PicClos.Text = 17 Then
                    CreatePic1.picpanel17.Hide()
                End If
                If PicClos.Text = 18 Then
                    CreatePic1.picpanel18.Hide()
                End If
                If PicClos.Text = 19 Then
                    CreatePic1.picpanel19.Hide()
                End If
                If PicClos.Text = 20 Then
                    CreatePic1.picpanel20.Hide()
                End If
                If PicClos.Text = 21 Then
                    CreatePic1.picpanel21.Hide()
                End If
                If PicClos.Text = 22 Then
                    CreatePic1.picpanel22.Hide()
                End If
                If PicClos.Text = 23 Then
                    CreatePic1.picpanel23.Hide()
                End If
                If PicClos.Text = 24 Then
                    CreatePic1.picpanel24.Hide()
                End If
                If PicClos.Text = 25 Then
                    CreatePic1.picpanel25.Hide()
                End If
                If PicClos.Text = 26 Then
                    CreatePic1.picpanel26.Hide()
                End If
                If PicClos.Text = 27 Then
                    CreatePic1.picpanel27.Hide()
                End If
                If PicClos.Text = 28 Then
                    CreatePic1.picpanel28.Hide()
                End If
                If PicClos.Text = 29 Then
                    CreatePic1.picpanel29.Hide()
                End If
                If PicClos.Text = 30 Then
                    CreatePic1.picpanel30.Hide()
                End If
                If PicClos.Text = 31 Then
                    CreatePic1.picpanel31.Hide()
                End If
                If PicClos.Text = 32 Then
                    CreatePic1.picpanel32.Hide()
                End If
                If PicClos.Text = 33 Then
                    CreatePic1.picpanel33.Hide()
                End If
                If PicClos.Text = 34 Then
                    CreatePic1.picpanel34.Hide()
                End If
                If PicClos.Text = 35 Then
                    CreatePic1.picpanel35.Hide()
                End If
                If PicClos.Text = 36 Then
                    CreatePic1.picpanel36.Hide()
                End If
                If PicClos.Text = 37 Then
                    CreatePic1.picpanel37.Hide()
                End If
                If PicClos.Text = 38 Then
                    CreatePic1.picpanel38.Hide()
                End If
                If PicClos.Text = 39 Then
                    CreatePic1.picpanel39.Hide()
                End If
                If PicClos.Text = 40 Then
                    CreatePic1.picpanel40.Hide()
                End If
                If PicClos.Text = 41 Then
                    CreatePic1.picpanel41.Hide()
                End If
                If PicClos.Text = 42 Then
                    CreatePic1.picpanel42.Hide()
                End If
                If PicClos.Text = 43 Then
                    CreatePic1.picpanel43.Hide()
                End If
                If PicClos.Text = 44 Then
                    CreatePic1.picpanel44.Hide()
                End If
                If PicClos.Text = 45 Then
                    CreatePic1.picpanel45.Hide()
                End If
                If PicClos.Text = 46 Then
                    CreatePic1.picpanel46.Hide()
                End If
                If PicClos.Text = 47 Then
                    CreatePic1.picpanel47.Hide()
                End If
                If PicClos.Text = 48 Then
                    CreatePic1.picpanel48.Hide()
                End If
                If PicClos.Text = 49 Then
                    CreatePic1.picpanel49.Hide()
                End If
                If PicClos.Text = 50 Then
                    ' This is the last panel in the accepted range. A value such as 50.5 also
                    ' passes the range check, yet it matches none of the tests, so nothing is
                    ' hidden.
                    CreatePic1.picpanel50.Hide()
                End If
            End If
        Catch
        End Try
    End Sub

    'OPEN RANDOM MULTIMEDIA CREATE EXERCISE
    Private Sub LoadRandCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadRandCreate.Click
        ' Any exception is caught into ex and then ignored, so a failure to show the form gives
        ' the user no sign.
        Try
            ' A form that is not visible is shown. For one that is already on screen, Show is
            ' skipped and the window state is reset instead.
            If RandomCreate.Visible = False Then
                RandomCreate.Show()
            Else
                ' The state is set to Minimized and then straight back to Normal. An open
                ' RandomCreate window, whether maximized or minimized, therefore ends at its
                ' normal size rather than opening again.
                RandomCreate.WindowState = FormWindowState.Minimized
                RandomCreate.WindowState = FormWindowState.Normal
            End If
        Catch ex As Exception
        End Try
    End Sub
    'CLOSE TEXT BOXES
    Private Sub InsideTxtCloser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsideTxtCloser.Click
        ' Hides one of sixty text items on CreatePic1. Numbers 1 to 50 are moving text boxes and
        ' 51 to 60 are rich text boxes. Text that is not numeric gets the range message, and the
        ' comparisons below then throw into the empty Catch, which swallows any error.
        Try
            ' No Else follows this check, so the message appears and the comparisons below still
            ' run. A numeric value outside the range, such as 75, shows the message and then
            ' matches none of the tests, so nothing is hidden.
            If Not IsNumeric(TxtOption2.Text) OrElse (TxtOption2.Text < 1 Or TxtOption2.Text >= 61) Then
                ' The range in the prompt is 1 to 60, one more than the check allows is rejected:
                ' 60 passes and 61 fails the ">= 61" test. The message is in English first and
                ' Spanish on the second line.
                MsgBox("Enter Text Number from: 1 - 60" & Chr(13) & "Entre el Número del Texto desde el: 1 - 60", MsgBoxStyle.Information)
            End If
            ' Each test converts TxtOption2.Text to a number again. Exactly one of the sixty tests
            ' can match a whole number from 1 to 60, and all sixty are evaluated on each click.
            If TxtOption2.Text = 1 Then
                CreatePic1.MovingText1.Hide()
            End If
            If TxtOption2.Text = 2 Then
                CreatePic1.MovingText2.Hide()
            End If
            If TxtOption2.Text = 3 Then
                CreatePic1.MovingText3.Hide()
            End If
            If TxtOption2.Text = 4 Then
                CreatePic1.MovingText4.Hide()
            End If
            If TxtOption2.Text = 5 Then
                CreatePic1.MovingText5.Hide()
            End If
            If TxtOption2.Text = 6 Then
                CreatePic1.MovingText6.Hide()
            End If
            If TxtOption2.Text = 7 Then
                CreatePic1.MovingText7.Hide()
            End If
            If TxtOption2.Text = 8 Then
                CreatePic1.MovingText8.Hide()
            End If
            If TxtOption2.Text = 9 Then
                CreatePic1.MovingText9.Hide()
            End If
            If TxtOption2.Text = 10 Then
                CreatePic1.MovingText10.Hide()
            End If
            If TxtOption2.Text = 11 Then
                CreatePic1.MovingText11.Hide()
            End If
            If TxtOption2.Text = 12 Then
                CreatePic1.MovingText12.Hide()
            End If
            If TxtOption2.Text = 13 Then
                CreatePic1.MovingText13.Hide()
            End If
            If TxtOption2.Text = 14 Then
                CreatePic1.MovingText14.Hide()
            End If
            If TxtOption2.Text = 15 Then
                CreatePic1.MovingText15.Hide()
            End If
            If TxtOption2.Text = 16 Then
                CreatePic1.MovingText16.Hide()
            End If
            If TxtOption2.Text = 17 Then
                CreatePic1.MovingText17.Hide()
            End If
            If TxtOption2.Text = 18 Then
                CreatePic1.MovingText18.Hide()
            End If
            If TxtOption2.Text = 19 Then
                CreatePic1.MovingText19.Hide()
            End If
            If TxtOption2.Text = 20 Then
                CreatePic1.MovingText20.Hide()
            End If
            If TxtOption2.Text = 21 Then
                CreatePic1.MovingText21.Hide()
            End If
            If TxtOption2.Text = 22 Then
                CreatePic1.MovingText22.Hide()
            End If
            If TxtOption2.Text = 23 Then
                CreatePic1.MovingText23.Hide()
            End If
            If TxtOption2.Text = 24 Then
                CreatePic1.MovingText24.Hide()
            End If
            If TxtOption2.Text = 25 Then
                CreatePic1.MovingText25.Hide()
            End If
            If TxtOption2.Text = 26 Then
                CreatePic1.MovingText26.Hide()
            End If
            If TxtOption2.Text = 27 Then
                CreatePic1.MovingText27.Hide()
            End If
            If TxtOption2.Text = 28 Then
                CreatePic1.MovingText28.Hide()
            End If
            If TxtOption2.Text = 29 Then
                CreatePic1.MovingText29.Hide()
            End If
            If TxtOption2.Text = 30 Then
                CreatePic1.MovingText30.Hide()
            End If
            If TxtOption2.Text = 31 Then
                CreatePic1.MovingText31.Hide()
            End If
            If TxtOption2.Text = 32 Then
                CreatePic1.MovingText32.Hide()
            End If
            If TxtOption2.Text = 33 Then
                CreatePic1.MovingText33.Hide()
            End If
            If TxtOption2.Text = 34 Then
                CreatePic1.MovingText34.Hide()
            End If
            If TxtOption2.Text = 35 Then
                CreatePic1.MovingText35.Hide()
            End If
            If TxtOption2.Text = 36 Then
                CreatePic1.MovingText36.Hide()
            End If
            If TxtOption2.Text = 37 Then
                CreatePic1.MovingText37.Hide()
            End If
            If TxtOption2.Text = 38 Then
                CreatePic1.MovingText38.Hide()
            End If
            If TxtOption2.Text = 39 Then
                CreatePic1.MovingText39.Hide()
            End If
            If TxtOption2.Text = 40 Then
                CreatePic1.MovingText40.Hide()
            End If
            If TxtOption2.Text = 41 Then
                CreatePic1.MovingText41.Hide()
            End If
            If TxtOption2.Text = 42 Then
                CreatePic1.MovingText42.Hide()
            End If
            If TxtOption2.Text = 43 Then
                CreatePic1.MovingText43.Hide()
            End If
            If TxtOption2.Text = 44 Then
                CreatePic1.MovingText44.Hide()
            End If
            If TxtOption2.Text = 45 Then
                CreatePic1.MovingText45.Hide()
            End If
            If TxtOption2.Text = 46 Then
                CreatePic1.MovingText46.Hide()
            End If
            If TxtOption2.Text = 47 Then
                CreatePic1.MovingText47.Hide()
            End If
            If TxtOption2.Text = 48 Then
                CreatePic1.MovingText48.Hide()
            End If
            If TxtOption2.Text = 49 Then
                CreatePic1.MovingText49.Hide()
            End If
            If TxtOption2.Text = 50 Then
                CreatePic1.MovingText50.Hide()
            End If
            ' From 51 upward the number selects a rich text box, counting from 1 again: the box
            ' number is the typed value minus 50. For example, 53 hides CreateRichTextBox3.
            If TxtOption2.Text = 51 Then
                CreatePic1.CreateRichTextBox1.Hide()
            End If
            If TxtOption2.Text = 52 Then
                CreatePic1.CreateRichTextBox2.Hide()
            End If
            If TxtOption2.Text = 53 Then
                CreatePic1.CreateRichTextBox3.Hide()
            End If
            If TxtOption2.Text = 54 Then
                CreatePic1.CreateRichTextBox4.Hide()
            End If
            If TxtOption2.Text = 55 Then
                CreatePic1.CreateRichTextBox5.Hide()
            End If
            If TxtOption2.Text = 56 Then
                CreatePic1.CreateRichTextBox6.Hide()
            End If
            If TxtOption2.Text = 57 Then
                CreatePic1.CreateRichTextBox7.Hide()
            End If
            If TxtOption2.Text = 58 Then
                CreatePic1.CreateRichTextBox8.Hide()
            End If
            If TxtOption2.Text = 59 Then
                CreatePic1.CreateRichTextBox9.Hide()
            End If
            If TxtOption2.Text = 60 Then
                ' The top of the range, 60, gives 60 − 50 = 10, so it hides CreateRichTextBox10,
                ' the last item this handler can reach.
                CreatePic1.CreateRichTextBox10.Hide()
            End If
        Catch
        End Try
    End Sub
End Class

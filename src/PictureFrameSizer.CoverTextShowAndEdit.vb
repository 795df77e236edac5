' Lets the user pick one of sixty text controls on CreatePic1 by typing its number into
' TxtOption2, then either show that control or overwrite its text. Both handlers read TxtOption2
' afresh each time and use the same numbering: 1 to 50 name MovingText1 to MovingText50, and 51 to
' 60 name CreateRichTextBox1 to CreateRichTextBox10. InsideTxtViewer's click shows the chosen
' control. Each change to ChngPoPoutTxt2 copies its text into the chosen control. Neither handler
' keeps any state of its own, so the number, the text and the click can come in any order.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the single control on CreatePic1 whose number is in TxtOption2. Show only makes a
    ''' control visible and does not touch its text, so what appears is whatever
    ''' ChngPoPoutTxt2_TextChanged or other code last put there. Nothing in this handler hides a
    ''' control. A control shown earlier stays visible when a different number is shown next, so
    ''' several can be on screen at once.
    ''' </summary>
    Private Sub InsideTxtViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsideTxtViewer.Click
        ' TxtOption2.Text is compared with numbers, so Visual Basic converts the string to a
        ' number on each comparison. Empty or non-numeric text gets the notice before any
        ' conversion, and nothing is shown.
        Try
            ' Keeps the number in 1 to 60, the only values the checks below look for. Both sides
            ' run because of Or, and they convert the same text, which IsNumeric has checked. A
            ' fraction in range, such as 7.5, passes this check but equals no whole number
            ' below, so nothing is shown.
            If Not IsNumeric(TxtOption2.Text) OrElse (TxtOption2.Text < 1 Or TxtOption2.Text >= 61) Then
                ' MsgBox is modal, so the handler waits here until the user closes the notice.
                ' vbCr puts the English and Spanish wording on separate lines.
                MsgBox("Enter Text Number from: 1 - 60" & vbCr & "Entre el Número del Texto desde el: 1 - 60", MsgBoxStyle.Information)
                ' Leaves before any of the sixty comparisons, so a rejected number changes no
                ' control. The Try has no Finally, so nothing else runs on this path.
                Exit Sub
            End If
            'First
            If TxtOption2.Text = 1 Then
                ' Example: "7" shows MovingText7. "07" also converts to 7, so it shows the same
                ' control.
                CreatePic1.MovingText1.Show()
            End If
            'Second
            If TxtOption2.Text = 2 Then
                ' These are separate Ifs rather than ElseIf or Select Case, so all sixty
                ' comparisons run even after a match. At most one can match, because each compares
                ' with a different whole number.
                CreatePic1.MovingText2.Show()
            End If
            'Third
            If TxtOption2.Text = 3 Then
                CreatePic1.MovingText3.Show()
            End If
            'four
            If TxtOption2.Text = 4 Then
                CreatePic1.MovingText4.Show()
            End If
            'five
            If TxtOption2.Text = 5 Then
                CreatePic1.MovingText5.Show()
            End If
            'six
            If TxtOption2.Text = 6 Then
                CreatePic1.MovingText6.Show()
            End If
            'seven
            If TxtOption2.Text = 7 Then
                CreatePic1.MovingText7.Show()
            End If
            'eigth
            If TxtOption2.Text = 8 Then
                CreatePic1.MovingText8.Show()
            End If
            'ninth
            If TxtOption2.Text = 9 Then
                CreatePic1.MovingText9.Show()
            End If
            'tenth
            If TxtOption2.Text = 10 Then
                ' Ten is the last value below that is spelled out as a word in the branch labels.
                ' From here on the labels are digits, but each branch still tests the number in
                ' its own If.
                CreatePic1.MovingText10.Show()
            End If

            'eleventh
            If TxtOption2.Text = 11 Then
                CreatePic1.MovingText11.Show()
            End If
            'twelfth
            If TxtOption2.Text = 12 Then
                CreatePic1.MovingText12.Show()
            End If
            'thirteenth
            If TxtOption2.Text = 13 Then
                CreatePic1.MovingText13.Show()
            End If
            'fourteenth
            If TxtOption2.Text = 14 Then
                CreatePic1.MovingText14.Show()
            End If
            'fithteenth
            If TxtOption2.Text = 15 Then
                CreatePic1.MovingText15.Show()
            End If
            'sixteenth
            If TxtOption2.Text = 16 Then
                CreatePic1.MovingText16.Show()
            End If
            'seventeenth
            If TxtOption2.Text = 17 Then
                CreatePic1.MovingText17.Show()
            End If
            'eighteenth
            If TxtOption2.Text = 18 Then
                CreatePic1.MovingText18.Show()
            End If
            'nineteenth
            If TxtOption2.Text = 19 Then
                CreatePic1.MovingText19.Show()
            End If
            'twentieth
            If TxtOption2.Text = 20 Then
                CreatePic1.MovingText20.Show()
            End If
            'twenty-one
            If TxtOption2.Text = 21 Then
                CreatePic1.MovingText21.Show()
            End If
            'twenty-two
            If TxtOption2.Text = 22 Then
                CreatePic1.MovingText22.Show()
            End If
            'twenty-three
            If TxtOption2.Text = 23 Then
                CreatePic1.MovingText23.Show()
            End If
            'twenty-four
            If TxtOption2.Text = 24 Then
                CreatePic1.MovingText24.Show()
            End If
            'twenty-five
            If TxtOption2.Text = 25 Then
                CreatePic1.MovingText25.Show()
            End If
            'twenty-six
            If TxtOption2.Text = 26 Then
                CreatePic1.MovingText26.Show()
            End If
            'twenty-seven
            If TxtOption2.Text = 27 Then
                CreatePic1.MovingText27.Show()
            End If
            'twenty-eight
            If TxtOption2.Text = 28 Then
                CreatePic1.MovingText28.Show()
            End If
            'twenty-nine
            If TxtOption2.Text = 29 Then
                CreatePic1.MovingText29.Show()
            End If
            'thirtieth
            If TxtOption2.Text = 30 Then
                ' Each branch from 1 to 50 shows the MovingText control whose suffix equals the
                ' number typed. Adding or removing one of these branches shifts nothing else,
                ' because no branch depends on another.
                CreatePic1.MovingText30.Show()
            End If
            '31
            If TxtOption2.Text = 31 Then
                CreatePic1.MovingText31.Show()
            End If
            '32
            If TxtOption2.Text = 32 Then
                CreatePic1.MovingText32.Show()
            End If
            '33
            If TxtOption2.Text = 33 Then
                CreatePic1.MovingText33.Show()
            End If
            '34
            If TxtOption2.Text = 34 Then
                CreatePic1.MovingText34.Show()
            End If
            '35
            If TxtOption2.Text = 35 Then
                CreatePic1.MovingText35.Show()
            End If
            '36
            If TxtOption2.Text = 36 Then
                CreatePic1.MovingText36.Show()
            End If
            '37
            If TxtOption2.Text = 37 Then
                CreatePic1.MovingText37.Show()
            End If
            '38
            If TxtOption2.Text = 38 Then
                CreatePic1.MovingText38.Show()
            End If
            '39
            If TxtOption2.Text = 39 Then
                CreatePic1.MovingText39.Show()
            End If
            '40
            If TxtOption2.Text = 40 Then
                CreatePic1.MovingText40.Show()
            End If
            '41
            If TxtOption2.Text = 41 Then
                CreatePic1.MovingText41.Show()
            End If
            '42
            If TxtOption2.Text = 42 Then
                CreatePic1.MovingText42.Show()
            End If
            '43
            If TxtOption2.Text = 43 Then
                CreatePic1.MovingText43.Show()
            End If
            '44
            If TxtOption2.Text = 44 Then
                CreatePic1.MovingText44.Show()
            End If
            '45
            If TxtOption2.Text = 45 Then
                CreatePic1.MovingText45.Show()
            End If
            '46
            If TxtOption2.Text = 46 Then
                CreatePic1.MovingText46.Show()
            End If
            '47
            If TxtOption2.Text = 47 Then
                CreatePic1.MovingText47.Show()
            End If
            '48
            If TxtOption2.Text = 48 Then
                CreatePic1.MovingText48.Show()
            End If
            '49
            If TxtOption2.Text = 49 Then
                CreatePic1.MovingText49.Show()
            End If
            '50
            If TxtOption2.Text = 50 Then
                CreatePic1.MovingText50.Show()
            End If

            '51
            If TxtOption2.Text = 51 Then
                ' From 51 on, the number picks a rich text box instead, and the box's suffix is
                ' the number minus 50. So 51 gives CreateRichTextBox1, 55 gives CreateRichTextBox5
                ' and 60 gives CreateRichTextBox10.
                CreatePic1.CreateRichTextBox1.Show()
            End If
            '52
            If TxtOption2.Text = 52 Then
                CreatePic1.CreateRichTextBox2.Show()
            End If
            '53
            If TxtOption2.Text = 53 Then
                CreatePic1.CreateRichTextBox3.Show()
            End If
            '54
            If TxtOption2.Text = 54 Then
                CreatePic1.CreateRichTextBox4.Show()
            End If
            '55
            If TxtOption2.Text = 55 Then
                CreatePic1.CreateRichTextBox5.Show()
            End If
            '56
            If TxtOption2.Text = 56 Then
                CreatePic1.CreateRichTextBox6.Show()
            End If
            '57
            If TxtOption2.Text = 57 Then
                CreatePic1.CreateRichTextBox7.Show()
            End If
            '58
            If TxtOption2.Text = 58 Then
                CreatePic1.CreateRichTextBox8.Show()
            End If
            '59
            If TxtOption2.Text = 59 Then
                CreatePic1.CreateRichTextBox9.Show()
            End If
            '60
            If TxtOption2.Text = 60 Then
                ' 60 is the largest value the range check lets through, since 61 and above are
                ' rejected. A new control numbered 61 would need both a branch here and a wider
                ' bound in the check at the top. The empty Catch below ends the handler silently
                ' on any exception, with no notice to the user.
                CreatePic1.CreateRichTextBox10.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever ChngPoPoutTxt2's text changes, whether by typing or by code, and copies the
    ''' whole text into the control that TxtOption2 names. Changing TxtOption2 alone copies nothing.
    ''' The next change to ChngPoPoutTxt2 writes to the newly named control, while the control named
    ''' before keeps the last text copied into it.
    ''' </summary>
    Private Sub ChngPoPoutTxt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngPoPoutTxt2.TextChanged
        ' As in the click handler, empty or non-numeric text in TxtOption2 gets the notice, and
        ' that keystroke's copy is dropped.
        Try
            ' This is the same bound as in InsideTxtViewer_Click, and the two checks must change
            ' together. Otherwise one handler could accept a number the other rejects.
            If Not IsNumeric(TxtOption2.Text) OrElse (TxtOption2.Text < 1 Or TxtOption2.Text >= 61) Then
                ' This handler runs on every change to ChngPoPoutTxt2, and MsgBox is modal. So
                ' while TxtOption2 is empty or out of range, each keystroke in ChngPoPoutTxt2
                ' brings up this notice again.
                MsgBox("Enter Text To Change from: 1 - 60" & vbCr & "Entre el Texto A Cambiar desde el: 1 - 60", MsgBoxStyle.Information)
                Exit Sub
            End If
            'First

            If TxtOption2.Text = 1 Then
                ' Example: with TxtOption2 at "1" and ChngPoPoutTxt2 holding "Hello", MovingText1
                ' gets "Hello". Typing one more letter fires the handler again and replaces the
                ' text with "Hello" plus that letter. Emptying ChngPoPoutTxt2 leaves MovingText1
                ' with empty text.
                CreatePic1.MovingText1.Text = ChngPoPoutTxt2.Text
            End If
            'Second
            If TxtOption2.Text = 2 Then
                CreatePic1.MovingText2.Text = ChngPoPoutTxt2.Text
            End If
            'Third
            If TxtOption2.Text = 3 Then
                CreatePic1.MovingText3.Text = ChngPoPoutTxt2.Text
            End If
            'four
            If TxtOption2.Text = 4 Then
                CreatePic1.MovingText4.Text = ChngPoPoutTxt2.Text
            End If
            'five
            If TxtOption2.Text = 5 Then
                CreatePic1.MovingText5.Text = ChngPoPoutTxt2.Text
            End If
            'six
            If TxtOption2.Text = 6 Then
                CreatePic1.MovingText6.Text = ChngPoPoutTxt2.Text
            End If
            'seven
            If TxtOption2.Text = 7 Then
                CreatePic1.MovingText7.Text = ChngPoPoutTxt2.Text
            End If
            'eigth
            If TxtOption2.Text = 8 Then
                CreatePic1.MovingText8.Text = ChngPoPoutTxt2.Text
            End If
            'ninth
            If TxtOption2.Text = 9 Then
                CreatePic1.MovingText9.Text = ChngPoPoutTxt2.Text
            End If
            'tenth
            If TxtOption2.Text = 10 Then
                CreatePic1.MovingText10.Text = ChngPoPoutTxt2.Text
            End If

            'eleventh
            If TxtOption2.Text = 11 Then
                CreatePic1.MovingText11.Text = ChngPoPoutTxt2.Text
            End If
            'twelfth
            If TxtOption2.Text = 12 Then
                CreatePic1.MovingText12.Text = ChngPoPoutTxt2.Text
            End If
            'thirteenth
            If TxtOption2.Text = 13 Then
                CreatePic1.MovingText13.Text = ChngPoPoutTxt2.Text
            End If
            'fourteenth
            If TxtOption2.Text = 14 Then
                CreatePic1.MovingText14.Text = ChngPoPoutTxt2.Text
            End If
            'fithteenth
            If TxtOption2.Text = 15 Then
                CreatePic1.MovingText15.Text = ChngPoPoutTxt2.Text
            End If
            'sixteenth
            If TxtOption2.Text = 16 Then
                CreatePic1.MovingText16.Text = ChngPoPoutTxt2.Text
            End If
            'seventeenth
            If TxtOption2.Text = 17 Then
                CreatePic1.MovingText17.Text = ChngPoPoutTxt2.Text
            End If
            'eighteenth
            If TxtOption2.Text = 18 Then
                CreatePic1.MovingText18.Text = ChngPoPoutTxt2.Text
            End If
            'nineteenth
            If TxtOption2.Text = 19 Then
                CreatePic1.MovingText19.Text = ChngPoPoutTxt2.Text
            End If
            'twentieth
            If TxtOption2.Text = 20 Then
                ' Each branch assigns the full current text of ChngPoPoutTxt2 rather than
                ' appending to the target. The target therefore mirrors ChngPoPoutTxt2 exactly
                ' after each change.
                CreatePic1.MovingText20.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-one
            If TxtOption2.Text = 21 Then
                CreatePic1.MovingText21.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-two
            If TxtOption2.Text = 22 Then
                CreatePic1.MovingText22.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-three
            If TxtOption2.Text = 23 Then
                CreatePic1.MovingText23.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-four
            If TxtOption2.Text = 24 Then
                CreatePic1.MovingText24.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-five
            If TxtOption2.Text = 25 Then
                CreatePic1.MovingText25.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-six
            If TxtOption2.Text = 26 Then
                CreatePic1.MovingText26.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-seven
            If TxtOption2.Text = 27 Then
                CreatePic1.MovingText27.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-eight
            If TxtOption2.Text = 28 Then
                CreatePic1.MovingText28.Text = ChngPoPoutTxt2.Text
            End If
            'twenty-nine
            If TxtOption2.Text = 29 Then
                CreatePic1.MovingText29.Text = ChngPoPoutTxt2.Text
            End If
            'thirtieth
            If TxtOption2.Text = 30 Then
                CreatePic1.MovingText30.Text = ChngPoPoutTxt2.Text
            End If
            '31
            If TxtOption2.Text = 31 Then
                CreatePic1.MovingText31.Text = ChngPoPoutTxt2.Text
            End If
            '32
            If TxtOption2.Text = 32 Then
                CreatePic1.MovingText32.Text = ChngPoPoutTxt2.Text
            End If
            '33
            If TxtOption2.Text = 33 Then
                CreatePic1.MovingText33.Text = ChngPoPoutTxt2.Text
            End If
            '34
            If TxtOption2.Text = 34 Then
                CreatePic1.MovingText34.Text = ChngPoPoutTxt2.Text
            End If
            '35
            If TxtOption2.Text = 35 Then
                CreatePic1.MovingText35.Text = ChngPoPoutTxt2.Text
            End If
            '36
            If TxtOption2.Text = 36 Then
                CreatePic1.MovingText36.Text = ChngPoPoutTxt2.Text
            End If
            '37
            If TxtOption2.Text = 37 Then
                CreatePic1.MovingText37.Text = ChngPoPoutTxt2.Text
            End If
            '38
            If TxtOption2.Text = 38 Then
                CreatePic1.MovingText38.Text = ChngPoPoutTxt2.Text
            End If
            '39
            If TxtOption2.Text = 39 Then
                CreatePic1.MovingText39.Text = ChngPoPoutTxt2.Text
            End If
            '40
            If TxtOption2.Text = 40 Then
                ' The branches for 1 to 50 write to MovingText1 to MovingText50 using the same
                ' mapping the click handler uses to show them. A number therefore sets the text of
                ' the very control that the click will reveal.
                CreatePic1.MovingText40.Text = ChngPoPoutTxt2.Text
            End If
            '41
            If TxtOption2.Text = 41 Then
                CreatePic1.MovingText41.Text = ChngPoPoutTxt2.Text
            End If
            '42
            If TxtOption2.Text = 42 Then
                CreatePic1.MovingText42.Text = ChngPoPoutTxt2.Text
            End If
            '43
            If TxtOption2.Text = 43 Then
                CreatePic1.MovingText43.Text = ChngPoPoutTxt2.Text
            End If
            '44
            If TxtOption2.Text = 44 Then
                CreatePic1.MovingText44.Text = ChngPoPoutTxt2.Text
            End If
            '45
            If TxtOption2.Text = 45 Then
                CreatePic1.MovingText45.Text = ChngPoPoutTxt2.Text
            End If
            '46
            If TxtOption2.Text = 46 Then
                CreatePic1.MovingText46.Text = ChngPoPoutTxt2.Text
            End If
            '47
            If TxtOption2.Text = 47 Then
                CreatePic1.MovingText47.Text = ChngPoPoutTxt2.Text
            End If
            '48
            If TxtOption2.Text = 48 Then
                CreatePic1.MovingText48.Text = ChngPoPoutTxt2.Text
            End If
            '49
            If TxtOption2.Text = 49 Then
                CreatePic1.MovingText49.Text = ChngPoPoutTxt2.Text
            End If
            '50
            If TxtOption2.Text = 50 Then
                CreatePic1.MovingText50.Text = ChngPoPoutTxt2.Text
            End If

            '51
            If TxtOption2.Text = 51 Then
                ' Setting Text on a rich text box replaces all of its content with the copied
                ' string. As in the click handler, 51 maps to CreateRichTextBox1, and in general
                ' number N maps to box N minus 50.
                CreatePic1.CreateRichTextBox1.Text = ChngPoPoutTxt2.Text
            End If
            '52
            If TxtOption2.Text = 52 Then
                CreatePic1.CreateRichTextBox2.Text = ChngPoPoutTxt2.Text
            End If
            '53
            If TxtOption2.Text = 53 Then
                CreatePic1.CreateRichTextBox3.Text = ChngPoPoutTxt2.Text
            End If
            '54
            If TxtOption2.Text = 54 Then
                CreatePic1.CreateRichTextBox4.Text = ChngPoPoutTxt2.Text
            End If
            '55
            If TxtOption2.Text = 55 Then
                CreatePic1.CreateRichTextBox5.Text = ChngPoPoutTxt2.Text
            End If
            '56
            If TxtOption2.Text = 56 Then
                CreatePic1.CreateRichTextBox6.Text = ChngPoPoutTxt2.Text
            End If
            '57
            If TxtOption2.Text = 57 Then
                CreatePic1.CreateRichTextBox7.Text = ChngPoPoutTxt2.Text
            End If
            '58
            If TxtOption2.Text = 58 Then
                CreatePic1.CreateRichTextBox8.Text = ChngPoPoutTxt2.Text
            End If
            '59
            If TxtOption2.Text = 59 Then
                CreatePic1.CreateRichTextBox9.Text = ChngPoPoutTxt2.Text
            End If
            '60
            If TxtOption2.Text = 60 Then
                ' This is the last branch. The empty Catch below swallows any exception from the
                ' whole block, so a failed copy gives the user no notice and the next change to
                ' ChngPoPoutTxt2 simply tries again.
                CreatePic1.CreateRichTextBox10.Text = ChngPoPoutTxt2.Text
            End If
        Catch Ex As Exception
        End Try
    End Sub
End Class

' Copies the current date and time text from two labels into numbered entry boxes, opens one
' options panel from any of twelve action buttons, and keeps the date and time check boxes of slot
' 1 paired while switching the form into date/time function mode. Each handler is bound by Handles
' to a designer control. Each wraps its body in a Try that discards any exception, so a failure
' leaves the form as it was at that step and shows no message. The two slot 1 CheckedChanged
' handlers run the same sequence: set the mode boxes, mirror the partner box, then scan every slot
' and either enable Timer98 or hide that slot's indicator labels.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the text DaTeLabel shows at the moment of the click into TAdateBox4 as a plain
    ''' string, so the box takes whatever format the label uses and an empty label empties the box;
    ''' nothing is parsed or checked.
    ''' </summary>
    Public Sub TAinstdatePutter4_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter4.Click
        Try

            TAdateBox4.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same copy from DaTeLabel into TAdateBox5; each numbered putter button writes exactly one
    ''' date box and reads no other box.
    ''' </summary>
    Public Sub TAinstdatePutter5_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter5.Click
        Try

            TAdateBox5.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 6: overwrites any text already typed in TAdateBox6 with the label's current text.
    ''' </summary>
    Public Sub TAinstdatePutter6_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter6.Click
        Try

            TAdateBox6.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 7 copy; the label is read at click time and not stored, so clicking again later
    ''' refreshes the box to what the label shows then.
    ''' </summary>
    Public Sub TAinstdatePutter7_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter7.Click
        Try

            TAdateBox7.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 8 copy into TAdateBox8 from the shared DaTeLabel.
    ''' </summary>
    Public Sub TAinstdatePutter8_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter8.Click
        Try

            TAdateBox8.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 9 copy; every date putter reads the same label, so two boxes filled without the label
    ''' changing in between get identical text.
    ''' </summary>
    Public Sub TAinstdatePutter9_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter9.Click
        Try

            TAdateBox9.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 10 copy into TAdateBox10.
    ''' </summary>
    Public Sub TAinstdatePutter10_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter10.Click
        Try

            TAdateBox10.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 11 copy into TAdateBox11.
    ''' </summary>
    Public Sub TAinstdatePutter11_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter11.Click
        Try

            TAdateBox11.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 12 copy into TAdateBox12.
    ''' </summary>
    Public Sub TAinstdatePutter12_Click(sender As System.Object, e As System.EventArgs) Handles TAinstdatePutter12.Click
        Try

            TAdateBox12.Text = DaTeLabel.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Time putters follow the date pattern but read STimeLabel and write the matching TAtimeBox;
    ''' this one fills slot 2.
    ''' </summary>
    Public Sub TAinstTimePutter2_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter2.Click
        Try

            TAtimeBox2.Text = STimeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 3 time copy into TAtimeBox3.
    ''' </summary>
    Public Sub TAinstTimePutter3_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter3.Click
        Try

            TAtimeBox3.Text = STimeLabel.Text

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Slot 4 time copy into TAtimeBox4.
    ''' </summary>
    Public Sub TAinstTimePutter4_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter4.Click
        Try

            TAtimeBox4.Text = STimeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 5 time copy into TAtimeBox5.
    ''' </summary>
    Public Sub TAinstTimePutter5_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter5.Click
        Try

            TAtimeBox5.Text = STimeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 6 time copy into TAtimeBox6.
    ''' </summary>
    Public Sub TAinstTimePutter6_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter6.Click
        Try

            TAtimeBox6.Text = STimeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 7 time copy into TAtimeBox7.
    ''' </summary>
    Public Sub TAinstTimePutter7_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter7.Click
        Try

            TAtimeBox7.Text = STimeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 8 time copy into TAtimeBox8.
    ''' </summary>
    Public Sub TAinstTimePutter8_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter8.Click
        Try

            TAtimeBox8.Text = STimeLabel.Text

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 9 time copy into TAtimeBox9.
    ''' </summary>
    Public Sub TAinstTimePutter9_Click(sender As System.Object, e As System.EventArgs) Handles TAinstTimePutter9.Click
        Try

            TAtimeBox9.Text = STimeLabel.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each of the twelve action buttons runs this same body and none reads sender or its own
    ''' number, so the opened panel cannot tell which slot asked for it.
    ''' </summary>
    Public Sub TAactionsTbtn1_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn1.Click
        Try


            ' The panel gets its fixed 868 by 605 pixel size before it is shown, so it appears at
            ' that size even if it was resized earlier. CompterDoPanel, both group boxes and
            ' emailbox1 are made visible in the same step.
            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same panel display as TAactionsTbtn1_Click, with the resize done before the panel is shown.
    ''' </summary>
    Public Sub TAactionsTbtn2_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn2.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 3 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn3_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn3.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 4 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn4_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn4.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 5 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn5_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn5.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 6 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn6_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn6.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 7 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn7_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn7.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 8 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn8_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn8.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 9 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn9_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn9.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 10 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn10_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn10.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 11 action button; identical body.
    ''' </summary>
    Public Sub TAactionsTbtn11_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn11.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Slot 12 action button; a change to the panel's size or contents must be repeated in all
    ''' twelve copies to keep the buttons alike.
    ''' </summary>
    Public Sub TAactionsTbtn12_Click(sender As System.Object, e As System.EventArgs) Handles TAactionsTbtn12.Click
        Try

            OptionsFillOptionsPanel.Size = New System.Drawing.Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Runs when time check box 1 changes. It sets the form to date/time function mode, makes date
    ''' box 1 follow time box 1, then scans every slot to decide whether Timer98 runs and which
    ''' indicator labels to hide. Example: checking time box 1 sets date box 1 Checked, which raises
    ''' TaDtChckBox1_CheckedChanged. That handler finds time box 1 already checked, so setting it
    ''' raises nothing new. It runs its own scan and returns, and this handler then finishes its
    ''' scan.
    ''' </summary>
    Public Sub TaTmeChckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TaTmeChckBox1.CheckedChanged
        Try

            ' The four mode boxes are set so that only the date/time one is checked. Every scan
            ' block below tests DateTimeFunctionsCheckBox, which reads back as Checked here unless
            ' a handler of these mode boxes changes it, so any complete pair enables Timer98.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' When time box 1 is cleared, date box 1 is cleared too; setting TaTmeChckBox1 to
            ' Unchecked again is no change, so it raises no further event.
            If TaTmeChckBox1.CheckState = CheckState.Checked Then
                TaDtChckBox1.CheckState = CheckState.Checked

            Else
                TaDtChckBox1.CheckState = CheckState.Unchecked
                TaTmeChckBox1.CheckState = CheckState.Unchecked

            End If

            ' This first test uses TimechkActivatebox1 and DatechkActbox1, not the TaDt/TaTme
            ' pair. On failure it hides functionNum (no digit) and mfLabel1 along with faLabel1.
            If TimechkActivatebox1.Checked And DatechkActbox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then

                    ' Enabling a timer that is already enabled changes nothing, so several
                    ' complete pairs in one pass still leave one running timer.
                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False

            End If

            ' Slot 1 pair: both boxes must be checked. Timer98 is only ever turned on here, never
            ' off, so once a complete pair enables it, it keeps running after the pair is broken.
            ' On failure only funtionlabel, functionNum1 and faLabel1 are hidden in this block.
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then

                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False

            End If

            ' Slots 2 to 8 share one shape: a complete pair enables Timer98, otherwise
            ' funtionlabel and that slot's functionNum, faLabel and mfLabel are hidden.
            ' funtionlabel is shared, so one incomplete slot hides it even when another slot
            ' enabled the timer; with slot 1 paired and slot 2 not, Timer98 ends enabled and
            ' funtionlabel hidden.
            If TaDtChckBox2.Checked And TaTmeChckBox2.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False

            End If

            If TaDtChckBox3.Checked And TaTmeChckBox3.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then

                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False

            End If

            If TaDtChckBox4.Checked And TaTmeChckBox4.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False

            End If

            If TaDtChckBox5.Checked And TaTmeChckBox5.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False

            End If

            If TaDtChckBox6.Checked And TaTmeChckBox6.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False

            End If

            If TaDtChckBox7.Checked And TaTmeChckBox7.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False

            End If

            If TaDtChckBox8.Checked And TaTmeChckBox8.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False

            End If


            ' From slot 9 on, a broken pair hides only funtionlabel and that slot's functionNum;
            ' no faLabel or mfLabel is touched for slots 9 to 12.
            If TaDtChckBox9.Checked And TaTmeChckBox9.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum9.Visible = False

            End If
            If TaDtChckBox10.Checked And TaTmeChckBox10.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum10.Visible = False

            End If

            If TaDtChckBox11.Checked And TaTmeChckBox11.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum11.Visible = False

            End If

            ' Slot 12 is scanned last. Nothing in this handler sets any label visible, so a label
            ' hidden here stays hidden through later runs of it.
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum12.Visible = False

            End If

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Mirror of TaTmeChckBox1_CheckedChanged driven by date box 1: it sets the same mode boxes,
    ''' makes time box 1 follow date box 1 and runs the identical twelve-slot scan. Checking date
    ''' box 1 sets time box 1 Checked, which enters TaTmeChckBox1_CheckedChanged once. A single
    ''' click therefore runs the full scan twice, first inside that handler and then here.
    ''' </summary>
    Public Sub TaDtChckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TaDtChckBox1.CheckedChanged
        Try

            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Checking date box 1 checks time box 1. Clearing it clears both, and setting
            ' TaDtChckBox1 to its own current state raises nothing.
            If TaDtChckBox1.CheckState = CheckState.Checked Then
                TaTmeChckBox1.CheckState = CheckState.Checked

            Else
                TaDtChckBox1.CheckState = CheckState.Unchecked
                TaTmeChckBox1.CheckState = CheckState.Unchecked

            End If

            ' Same first test on TimechkActivatebox1 and DatechkActbox1 as in the time handler;
            ' this handler only reads those two boxes and never sets them.
            If TimechkActivatebox1.Checked And DatechkActbox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then

                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False

            End If

            ' The mirroring above has just made both slot 1 boxes agree, so this test passes
            ' exactly when date box 1 is checked.
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then

                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False

            End If

            ' Slots 2 to 12 repeat the time handler's scan unchanged. A change to one handler's
            ' scan needs the same change in the other, or the result will depend on which slot 1
            ' box the user clicked.
            If TaDtChckBox2.Checked And TaTmeChckBox2.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False

            End If

            If TaDtChckBox3.Checked And TaTmeChckBox3.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then

                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False

            End If

            If TaDtChckBox4.Checked And TaTmeChckBox4.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False

            End If

            If TaDtChckBox5.Checked And TaTmeChckBox5.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False

            End If

            If TaDtChckBox6.Checked And TaTmeChckBox6.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False

            End If

            If TaDtChckBox7.Checked And TaTmeChckBox7.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False

            End If

            If TaDtChckBox8.Checked And TaTmeChckBox8.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False

            End If


            ' Slots 9 to 12 again hide only funtionlabel and that slot's functionNum.
            If TaDtChckBox9.Checked And TaTmeChckBox9.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum9.Visible = False

            End If
            If TaDtChckBox10.Checked And TaTmeChckBox10.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum10.Visible = False

            End If

            If TaDtChckBox11.Checked And TaTmeChckBox11.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum11.Visible = False

            End If

            ' As in the time handler, Timer98 may end enabled while funtionlabel is hidden,
            ' because each block acts on its own slot without looking at the others.
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                funtionlabel.Visible = False
                functionNum12.Visible = False

            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

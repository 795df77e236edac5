' Five CheckedChanged handlers cover the date checkboxes numbered 7 to 11 on the CPlayer form, and
' each does the same work for its own row. A handler first puts the form in date-time mode by
' checking DateTimeFunctionsCheckBox and clearing the song, photo and index-song mode boxes. It
' then copies its date box's state onto the matching TaTmeChckBox. Next it walks thirteen
' date/time pairs in a fixed order: any pair with both boxes checked enables Timer98, and any
' incomplete pair hides that row's labels and the shared funtionlabel. These handlers never
' disable Timer98 and never make a label visible, so those changes come from elsewhere on the
' form.
Imports System.Data.OleDb


Imports System.IO.File
Imports ShellFileOperations
Imports System
Imports System.Object
Imports System.Windows.Forms.Form
Imports Microsoft.Win32
Imports AxShockwaveFlashObjects
Partial Public Class CPlayer
    Inherits Form

    ''' <summary>
    ''' Runs whenever date box 7 changes state, whether the user or code changed it. The pair checks
    ''' that follow read every row, not only row 7, so one change to box 7 re-evaluates all thirteen
    ''' rows. Example: rows 3 and 7 are fully checked and row 5 has only its date box checked.
    ''' Timer98 ends up enabled, while funtionlabel, functionNum5, faLabel5 and mfLabel5 end up
    ''' hidden.
    ''' </summary>
    Private Sub TaDtChckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles TaDtChckBox7.CheckedChanged
        ' The bare Catch swallows any exception. If a step throws, the remaining pair checks are
        ' skipped and the controls keep whatever states were set up to that point, with no message
        ' shown.
        Try
            ' This is set first because every block below enables Timer98 only while
            ' DateTimeFunctionsCheckBox is Checked. If this assignment changes its state, WinForms
            ' raises its CheckedChanged synchronously, so any handler attached to it runs before
            ' the next line.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            ' The song, photo and index-song mode boxes are cleared so that only the date-time
            ' mode stays selected after a date row is touched.
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Date box 7 drives time box 7. Checking the date also checks the time, so row 7
            ' becomes a complete pair at once and the row 7 test further down passes.
            If TaDtChckBox7.CheckState = CheckState.Checked Then
                TaTmeChckBox7.CheckState = CheckState.Checked
            Else
                ' If the box is already Unchecked, assigning Unchecked changes nothing and raises
                ' no event. If it was Indeterminate, the assignment does change it, so this
                ' handler runs once more and then finds it Unchecked. Clearing the time box means
                ' the row never stays half set.
                TaDtChckBox7.CheckState = CheckState.Unchecked
                TaTmeChckBox7.CheckState = CheckState.Unchecked
            End If
            ' Row zero pairs TimechkActivatebox1 with DatechkActbox1 rather than a TaDt/TaTme
            ' pair. VB's And evaluates both Checked properties, and both must be true. Setting
            ' Enabled to True on a timer that is already running leaves it running.
            If TimechkActivatebox1.Checked And DatechkActbox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                ' An incomplete row zero hides functionNum, faLabel1 and mfLabel1 along with
                ' funtionlabel. Because funtionlabel is shared by every row, one incomplete pair
                ' anywhere is enough to hide it, even when other rows are complete.
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False

            End If

            ' Row 1 enables Timer98 the same way. Its Else branch hides functionNum1 and faLabel1
            ' but not mfLabel1, so mfLabel1 is hidden only through the row zero branch above.
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False


            End If
            ' Rows 2 through 8 follow one shape. When a row is incomplete, it hides functionNumN,
            ' faLabelN and mfLabelN for its own number, plus the shared funtionlabel.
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
            ' Row 7 was just brought into step at the top of this handler, so this test sees that
            ' update. After a check it enables Timer98; after an uncheck it hides row 7's three
            ' labels.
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
            ' Rows 9 through 12 hide only funtionlabel and their own functionNum label when
            ' incomplete. No fa or mf label is touched for these rows.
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
            ' Row 12 is tested here even though this file handles date boxes 7 to 11 only, because
            ' every handler re-checks all thirteen pairs. Each block can only turn the timer on or
            ' hide labels, so the order of the blocks does not change the final result.
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum12.Visible = False
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Handles date box 8 with the same sequence as the box 7 handler: force date-time mode, mirror
    ''' the date box onto time box 8, then re-check all thirteen pairs. The only difference between
    ''' the five handlers is which row is brought into step at the top.
    ''' </summary>
    Private Sub TaDtChckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles TaDtChckBox8.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Checking date box 8 checks time box 8, which makes row 8 complete before its test
            ' below. Unchecking clears both boxes, so row 8 counts as incomplete.
            If TaDtChckBox8.CheckState = CheckState.Checked Then
                TaTmeChckBox8.CheckState = CheckState.Checked
            Else
                TaDtChckBox8.CheckState = CheckState.Unchecked
                TaTmeChckBox8.CheckState = CheckState.Unchecked
            End If
            ' Example: TimechkActivatebox1 is checked and DatechkActbox1 is unchecked. True And
            ' False gives False, so functionNum, faLabel1 and mfLabel1 are hidden even when rows 1
            ' to 12 are all complete.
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

            ' faLabel1 is hidden both here and in the row zero branch. These handlers therefore
            ' leave it alone only when row zero and row 1 are both complete.
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False


            End If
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
            ' Row 8 is the row brought into step at the top of this handler. When date box 8 was
            ' just checked, this block enables Timer98 as long as date-time mode is still on.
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
            ' Timer98 is never set to False in this handler. Unchecking every row hides labels but
            ' leaves the timer in whatever state it already had.
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum12.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles date box 9. Row 9 differs from rows 2 to 8 in what it hides: a change to this box
    ''' can affect only funtionlabel and functionNum9 for its own row.
    ''' </summary>
    Private Sub TaDtChckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles TaDtChckBox9.CheckedChanged
        Try
            ' DateTimeFunctionsCheckBox is checked even when the user is unchecking date box 9.
            ' Clearing a row therefore still switches the form away from song, photo and
            ' index-song mode.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Date box 9 is copied onto time box 9. The Else branch covers both Unchecked and
            ' Indeterminate, and either way both boxes end up cleared.
            If TaDtChckBox9.CheckState = CheckState.Checked Then
                TaTmeChckBox9.CheckState = CheckState.Checked
            Else
                TaDtChckBox9.CheckState = CheckState.Unchecked
                TaTmeChckBox9.CheckState = CheckState.Unchecked
            End If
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
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False


            End If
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
            ' Rows are tested independently of each other. With rows 3 and 4 both complete,
            ' Timer98 is enabled twice in a row, which has the same effect as enabling it once.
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
            ' Row 9 reflects the update at the top. It is complete if date box 9 was just checked;
            ' otherwise functionNum9 and funtionlabel are hidden.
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
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum12.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles date box 10 with the shared sequence. In this file, row 10's own label is limited to
    ''' functionNum10.
    ''' </summary>
    Private Sub TaDtChckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles TaDtChckBox10.CheckedChanged
        Try
            ' The four mode assignments run before the row checks. The row checks therefore see
            ' date-time mode on, unless a handler raised by these assignments turns it off again.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Time box 10 follows date box 10, so the two boxes of row 10 always agree once this
            ' If finishes.
            If TaDtChckBox10.CheckState = CheckState.Checked Then
                TaTmeChckBox10.CheckState = CheckState.Checked
            Else
                TaDtChckBox10.CheckState = CheckState.Unchecked
                TaTmeChckBox10.CheckState = CheckState.Unchecked
            End If
            ' Row zero does not depend on any TaDt/TaTme box. Its result changes only with
            ' TimechkActivatebox1 and DatechkActbox1, which this handler never sets.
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
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False


            End If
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
            If TaDtChckBox9.Checked And TaTmeChckBox9.Checked Then


                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False
            End If
            ' Row 10's result follows directly from the mirroring at the top. After a check both
            ' boxes are set and the timer is enabled; after an uncheck both are cleared and
            ' functionNum10 is hidden.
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
            ' As in the other handlers, an incomplete row 12 still hides funtionlabel. Leaving row
            ' 12 half set therefore keeps funtionlabel hidden whichever date box raised the event.
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum12.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles date box 11, the last of the five handlers in this file. It matches the others apart
    ''' from bringing row 11 into step at the top.
    ''' </summary>
    Private Sub TaDtChckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles TaDtChckBox11.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Checking date box 11 sets time box 11 too. Changing the time box raises that box's
            ' own CheckedChanged before this handler continues.
            If TaDtChckBox11.CheckState = CheckState.Checked Then
                TaTmeChckBox11.CheckState = CheckState.Checked
            Else
                TaDtChckBox11.CheckState = CheckState.Unchecked
                TaTmeChckBox11.CheckState = CheckState.Unchecked
            End If
            ' If both row zero boxes are checked but date-time mode was switched off by a handler
            ' run during the assignments above, this block neither enables the timer nor hides
            ' anything.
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
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False


            End If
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
            ' Row 11 reflects the mirroring at the top. After an uncheck it hides funtionlabel and
            ' functionNum11 only, with no fa or mf label for this row.
            If TaDtChckBox11.Checked And TaTmeChckBox11.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            ' Row 12 is the final check. Once it finishes, Timer98 is on if at least one pair was
            ' complete, and funtionlabel is hidden if at least one pair was incomplete.
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If

            Else
                funtionlabel.Visible = False
                functionNum12.Visible = False
            End If
        Catch
        End Try
    End Sub

End Class

' Keeps the date and time check boxes of each scheduling slot in step on the CPlayer form, and
' arms Timer98 when a slot is ready. There is one CheckedChanged handler for each of date boxes 2
' to 6, and all five follow the same sequence. First the handler makes date/time the active mode
' by checking DateTimeFunctionsCheckBox and clearing the song, photo and index-song mode boxes.
' Next it copies the date box's new state onto the matching time box. Last it scans slot 0
' (TimechkActivatebox1 with DatechkActbox1) and slots 1 to 12: each complete pair enables Timer98,
' and each incomplete pair hides its own labels and the shared funtionlabel.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.Management
Imports System.Windows.Forms


Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time TaDtChckBox2 changes, on both check and uncheck. All the work sits in one Try
    ''' with an empty Catch, so the first exception ends the handler quietly and skips every step
    ''' after it. Nothing in this handler sets Timer98.Enabled to False or makes a label visible.
    ''' Its only effects are arming the timer and hiding labels.
    ''' </summary>
    Private Sub TaDtChckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaDtChckBox2.CheckedChanged
        Try
            ' Checking DateTimeFunctionsCheckBox first means the inner mode tests in the slot scan
            ' below pass, unless a handler raised by these four assignments changes that box
            ' again. Assigning a CheckState only raises the box's change events when the value
            ' actually differs.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' The date box drives its partner. Checking date box 2 checks time box 2 as well, so
            ' one click completes slot 2. This must run before the slot scan, so that slot 2 is
            ' tested with the updated time box.
            If TaDtChckBox2.CheckState = CheckState.Checked Then
                TaTmeChckBox2.CheckState = CheckState.Checked
            Else
                ' Here the date box is not Checked. On a two-state box it is already Unchecked, so
                ' this assignment changes nothing and raises no event. On a three-state box it
                ' turns Indeterminate into Unchecked. Either way the partner time box is cleared
                ' with it.
                TaDtChckBox2.CheckState = CheckState.Unchecked
                TaTmeChckBox2.CheckState = CheckState.Unchecked
            End If
            ' Slot 0 pairs TimechkActivatebox1 with DatechkActbox1 rather than the TaDt/TaTme
            ' boxes. The Checked property is true for both Checked and Indeterminate, so an
            ' indeterminate box counts as set in every slot test.
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    ' Any single complete slot is enough to enable Timer98. Later slots that fail
                    ' do not undo this; they only hide labels.
                    Timer98.Enabled = True
                End If
            Else
                ' funtionlabel is shared by all thirteen slots, and every failing slot hides it.
                ' It therefore ends up hidden whenever at least one slot, in any position, is
                ' incomplete.
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If

            ' Slot 1 hides faLabel1 but has no mfLabel1 step. faLabel1 is also hidden by slot 0,
            ' so a failing slot 0 hides faLabel1 even when slot 1 is complete.
            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If

            ' Slot 2 is the slot this handler's own box belongs to. After the pairing step above,
            ' both of its boxes are either checked or cleared together, so this test follows the
            ' click: it enables Timer98 when the box was just checked and hides functionNum2,
            ' faLabel2 and mfLabel2 when it was just cleared.
            If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If

            If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If

            If TaDtChckBox4.Checked = True And TaTmeChckBox4.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If

            If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If

            If TaDtChckBox6.Checked = True And TaTmeChckBox6.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If

            If TaDtChckBox7.Checked = True And TaTmeChckBox7.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If

            If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If

            ' Slots 9 to 12 hide only funtionlabel and their own functionNum label. No fa or mf
            ' label is touched for these slots.
            If TaDtChckBox9.Checked = True And TaTmeChckBox9.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False

            End If

            If TaDtChckBox10.Checked = True And TaTmeChckBox10.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum10.Visible = False

            End If

            If TaDtChckBox11.Checked = True And TaTmeChckBox11.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            ' Slot 12 is the last in the scan. After it, Timer98 is enabled if any of the thirteen
            ' slots was complete. Otherwise Timer98 keeps whatever Enabled value it already had.
            If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True Then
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
    ''' Handler for TaDtChckBox3, with the same steps as the date box 2 handler. Example: with every
    ''' other box clear, checking date box 3 checks time box 3. Slot 3 passes and enables Timer98.
    ''' Slots 0 to 2 and 4 to 12 all fail, so funtionlabel, functionNum, functionNum1 to
    ''' functionNum12 except functionNum3, and their fa and mf labels are hidden, while slot 3's own
    ''' labels stay as they were.
    ''' </summary>
    Private Sub TaDtChckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaDtChckBox3.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Mirrors date box 3 onto time box 3. Setting the time box raises its own change
            ' events when its value differs, so any handler attached to TaTmeChckBox3 runs at this
            ' point, before the slot scan reads it.
            If TaDtChckBox3.CheckState = CheckState.Checked Then
                TaTmeChckBox3.CheckState = CheckState.Checked

            Else
                TaDtChckBox3.CheckState = CheckState.Unchecked
                TaTmeChckBox3.CheckState = CheckState.Unchecked

            End If
            ' The scan order is fixed: slot 0 first, then slots 1 to 12. Because each step only
            ' enables the timer or hides labels, the order does not change the final result.
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If

            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If

            If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If

            ' Slot 3 sees the state just set by the pairing step. If date box 3 was unchecked,
            ' time box 3 is now clear as well, so this branch hides functionNum3, faLabel3 and
            ' mfLabel3.
            If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If

            If TaDtChckBox4.Checked = True And TaTmeChckBox4.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If

            If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If

            If TaDtChckBox6.Checked = True And TaTmeChckBox6.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If

            If TaDtChckBox7.Checked = True And TaTmeChckBox7.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If

            If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If

            If TaDtChckBox9.Checked = True And TaTmeChckBox9.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False

            End If

            If TaDtChckBox10.Checked = True And TaTmeChckBox10.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum10.Visible = False

            End If

            If TaDtChckBox11.Checked = True And TaTmeChckBox11.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            ' Slot 12 closes the scan here as in every handler. All thirteen slots are
            ' re-evaluated each time, not just slot 3, so a click on date box 3 can hide labels
            ' that belong to other slots.
            If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True Then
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
    ''' Handler for TaDtChckBox4. Example: slot 1 already has both boxes checked and slot 0 does
    ''' not, and date box 4 is checked. Then slot 4 and slot 1 both pass and enable Timer98. Slot 0
    ''' fails and hides funtionlabel, functionNum, faLabel1 and mfLabel1. So faLabel1 disappears
    ''' even though slot 1 is complete.
    ''' </summary>
    Private Sub TaDtChckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaDtChckBox4.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Copies date box 4 onto time box 4 before anything reads slot 4. Without this step,
            ' checking only the date box would leave slot 4 incomplete and the timer unarmed.
            If TaDtChckBox4.CheckState = CheckState.Checked Then
                TaTmeChckBox4.CheckState = CheckState.Checked

            Else
                TaDtChckBox4.CheckState = CheckState.Unchecked
                TaTmeChckBox4.CheckState = CheckState.Unchecked

            End If
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If

            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If

            If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If

            If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If

            ' Slot 4 pairs TaDtChckBox4 with TaTmeChckBox4. On failure it hides functionNum4,
            ' faLabel4 and mfLabel4 together with funtionlabel.
            If TaDtChckBox4.Checked = True And TaTmeChckBox4.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If

            If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If

            If TaDtChckBox6.Checked = True And TaTmeChckBox6.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If

            If TaDtChckBox7.Checked = True And TaTmeChckBox7.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If

            If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If

            If TaDtChckBox9.Checked = True And TaTmeChckBox9.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False

            End If

            If TaDtChckBox10.Checked = True And TaTmeChckBox10.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum10.Visible = False

            End If

            If TaDtChckBox11.Checked = True And TaTmeChckBox11.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            ' Slot 12 is tested last. Like slots 9 to 11, it hides only funtionlabel and
            ' functionNum12 when it fails.
            If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True Then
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
    ''' Handler for TaDtChckBox5. Example: unchecking date box 5 takes the else branch, which clears
    ''' time box 5. Slot 5 then fails and hides functionNum5, faLabel5, mfLabel5 and funtionlabel.
    ''' Timer98 keeps its previous Enabled value unless another slot is still complete, in which
    ''' case it is set to True.
    ''' </summary>
    Private Sub TaDtChckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaDtChckBox5.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Checking the date box checks time box 5. Clearing it clears time box 5. This keeps
            ' slot 5's two boxes equal whenever this handler finishes normally.
            If TaDtChckBox5.CheckState = CheckState.Checked Then
                TaTmeChckBox5.CheckState = CheckState.Checked

            Else
                TaDtChckBox5.CheckState = CheckState.Unchecked
                TaTmeChckBox5.CheckState = CheckState.Unchecked

            End If
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If

            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If

            If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If

            If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If

            If TaDtChckBox4.Checked = True And TaTmeChckBox4.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If

            ' This is slot 5, the pair this handler controls, tested after the pairing step so
            ' that it reflects the click.
            If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If

            If TaDtChckBox6.Checked = True And TaTmeChckBox6.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If

            If TaDtChckBox7.Checked = True And TaTmeChckBox7.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If

            If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If

            If TaDtChckBox9.Checked = True And TaTmeChckBox9.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False

            End If

            If TaDtChckBox10.Checked = True And TaTmeChckBox10.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum10.Visible = False

            End If

            If TaDtChckBox11.Checked = True And TaTmeChckBox11.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            ' Last slot of the scan. The mode check inside each slot still reads
            ' DateTimeFunctionsCheckBox, which was set Checked at the start of this handler.
            If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True Then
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
    ''' Handler for TaDtChckBox6, with the same steps. Because it clears the song, photo and
    ''' index-song mode boxes on every change, even unchecking date box 6 forces the form back into
    ''' date/time mode.
    ''' </summary>
    Private Sub TaDtChckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaDtChckBox6.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Mirrors date box 6 onto time box 6. Any handler attached to TaTmeChckBox6 runs here,
            ' before slot 6 is read below.
            If TaDtChckBox6.CheckState = CheckState.Checked Then
                TaTmeChckBox6.CheckState = CheckState.Checked

            Else
                TaDtChckBox6.CheckState = CheckState.Unchecked
                TaTmeChckBox6.CheckState = CheckState.Unchecked

            End If
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If

            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If

            If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If

            If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If

            If TaDtChckBox4.Checked = True And TaTmeChckBox4.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If

            If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If

            ' Slot 6 enables Timer98 when date box 6 was just checked. When it was just cleared,
            ' this branch hides functionNum6, faLabel6 and mfLabel6.
            If TaDtChckBox6.Checked = True And TaTmeChckBox6.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If

            If TaDtChckBox7.Checked = True And TaTmeChckBox7.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If

            If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If

            If TaDtChckBox9.Checked = True And TaTmeChckBox9.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False

            End If

            If TaDtChckBox10.Checked = True And TaTmeChckBox10.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum10.Visible = False

            End If

            If TaDtChckBox11.Checked = True And TaTmeChckBox11.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            ' Final slot. Like slots 9 to 11, a failing slot 12 hides only funtionlabel and
            ' functionNum12. After this the handler returns, and nothing in it has turned Timer98
            ' off or made a label visible.
            If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True Then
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

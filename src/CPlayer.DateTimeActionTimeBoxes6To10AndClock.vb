' Lets the form arm thirteen timed task slots and fires each one once its date and time have
' passed. One slot is the activate pair, and the other twelve are numbered TA slots; each slot has
' a date checkbox, a time checkbox, date and time text boxes and an opt box. The CheckedChanged
' handlers for the time boxes of TA slots 6 to 10 tick or untick the matching date box and put the
' form in date and time mode. They then walk every slot, enabling Timer98 for each armed slot and
' hiding the display labels of each unarmed one. On each tick, Timer98_Tick refreshes the clock
' labels, asks TaskDue whether each armed slot has come due, and for those calls songsearching3
' and shows the opt text. The shared funtionlabel is hidden by the handlers and shown only by the
' tick.
Imports System.Data.SqlClient
Imports System.Drawing.Graphics
Imports System.Timers
Imports WMPLib
Imports System.Net.Mail
Imports System.Data.OleDb
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever TA slot 6's time box changes, whether ticked or unticked. It first switches
    ''' the form to date and time mode and ties slot 6's date box to its time box. It then checks
    ''' all thirteen slots in a fixed order: the activate pair first, then TA slots 1 to 12. Each
    ''' armed slot, with both of its boxes ticked, enables Timer98, and each unarmed slot hides its
    ''' own labels.
    ''' </summary>
    Private Sub TaTmeChckBox6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox6.CheckedChanged
        ' Any exception ends the pass where it happens, with no message. Slots later in the order
        ' then keep their labels as they were, and Timer98 stays as it was.
        Try
            ' Setting CheckState raises that box's CheckedChanged event at once if its state
            ' changes, so any handlers on these four boxes run before the next line. The checks
            ' below read DateTimeFunctionsCheckBox again. If such a handler unticks it, no slot in
            ' this pass enables Timer98.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' The date box follows the time box, ticked with it and unticked with it. Timer98_Tick
            ' fires a slot only when both boxes are ticked, so ticking this one time box is enough
            ' to arm slot 6.
            If TaTmeChckBox6.CheckState = CheckState.Checked Then
                TaDtChckBox6.CheckState = CheckState.Checked
            Else
                TaDtChckBox6.CheckState = CheckState.Unchecked
                ' When the box is already Unchecked, this assignment changes nothing and raises no
                ' further event. From Indeterminate it does change the Checked value, so this
                ' handler runs once more, this time with an Unchecked box.
                TaTmeChckBox6.CheckState = CheckState.Unchecked
            End If
            ' Every branch in this pass works in one direction only: Timer98 is enabled, never
            ' disabled, and labels are hidden, never shown. Showing a slot's labels happens only
            ' in Timer98_Tick, when that slot fires.
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                ' funtionlabel is shared by all slots, and every unarmed slot's Else hides it.
                ' After this pass it can stay visible only if all thirteen slots are armed. For
                ' example, if only slots 1 and 6 are armed, the first Else already hides it, even
                ' though slot 6 has just been armed.
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If
            ' TA slot 1 hides faLabel1, the same label the activate pair hides, and it hides no mf
            ' label. Unarming either of these two slots therefore hides faLabel1.
            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If
            ' Slots 2 to 8 each hide three labels of their own: the functionNum, faLabel and
            ' mfLabel carrying the slot's number.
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
            ' Slot 6's own check. Right after the pairing above, both boxes are ticked exactly
            ' when the time box is ticked. Ticking therefore enables Timer98 here, and unticking
            ' hides functionNum6, faLabel6 and mfLabel6.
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
            ' From slot 9 on, an unarmed slot hides only funtionlabel and its numbered functionNum
            ' label; this pass touches no fa or mf labels for slots 9 to 12.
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
    ''' Handles TA slot 7's time box and mirrors the slot 6 handler, but pairs TaDtChckBox7 with
    ''' TaTmeChckBox7. For example, ticking TaTmeChckBox7 while DateTimeFunctionsCheckBox stays
    ''' ticked makes the slot 7 check below enable Timer98. Unticking it makes the same check hide
    ''' functionNum7, faLabel7 and mfLabel7.
    ''' </summary>
    Private Sub TaTmeChckBox7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox7.CheckedChanged
        Try
            ' The four mode boxes are set on every change, unticking included. Unticking slot 7
            ' therefore still leaves the form in date and time mode, with the song, photo and
            ' index-song function boxes unticked.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' The test compares CheckState, not Checked. An Indeterminate time box counts as not
            ' ticked, goes to the Else branch, and both boxes end up Unchecked.
            If TaTmeChckBox7.CheckState = CheckState.Checked Then
                TaDtChckBox7.CheckState = CheckState.Checked
            Else
                TaDtChckBox7.CheckState = CheckState.Unchecked
                TaTmeChckBox7.CheckState = CheckState.Unchecked
            End If
            ' The activate pair is armed and fired the same way as the TA slots but uses its own
            ' boxes, TimechkActivatebox1 and DatechkActbox1. Its number label is functionNum, with
            ' no digit.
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
            ' This check reads both slot 7 boxes as they stand after any handlers raised by the
            ' assignments above. That can differ from the values this method set.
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
    ''' Handles TA slot 8's time box. For example, suppose TaDtChckBox8 was already ticked and
    ''' TaTmeChckBox8 was not, so slot 8 was unarmed. Ticking the time box leaves the date box
    ''' ticked with no new event, and the slot 8 check below then enables Timer98.
    ''' </summary>
    Private Sub TaTmeChckBox8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox8.CheckedChanged
        Try
            ' The handlers for slots 6 to 10 all set the same four mode boxes to the same states.
            ' After any of them runs, the form is in date and time mode no matter which slot
            ' changed.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            If TaTmeChckBox8.CheckState = CheckState.Checked Then
                TaDtChckBox8.CheckState = CheckState.Checked
            Else
                TaDtChckBox8.CheckState = CheckState.Unchecked
                TaTmeChckBox8.CheckState = CheckState.Unchecked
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
            ' Slot 8 is armed here only while DateTimeFunctionsCheckBox is still ticked. Once
            ' armed, it fires on the first Timer98 tick for which TaskDue(TAdateBox8, TAtimeBox8)
            ' is True.
            If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                ' Hiding slot 8's labels takes effect at once, even if the slot never fired. The
                ' labels stay hidden until Timer98_Tick fires slot 8.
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
    ''' Handles TA slot 9's time box and makes the same pass over all thirteen slots. Slot 9's own
    ''' branch below differs from slots 6 to 8 in the labels it hides.
    ''' </summary>
    Private Sub TaTmeChckBox9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox9.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' Unticking slot 9's time box also unticks its date box, so this handler never leaves
            ' the slot half armed. A date box ticked on its own does not arm a slot, because both
            ' boxes must be ticked.
            If TaTmeChckBox9.CheckState = CheckState.Checked Then
                TaDtChckBox9.CheckState = CheckState.Checked
            Else
                TaDtChckBox9.CheckState = CheckState.Unchecked
                TaTmeChckBox9.CheckState = CheckState.Unchecked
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
            ' Example: ticking TaTmeChckBox9 ticks TaDtChckBox9, so this test passes and Timer98
            ' is enabled. Unticking fails the test and hides only funtionlabel and functionNum9.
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
    ''' Handles TA slot 10's time box, the last of the five handlers for slots 6 to 10. Apart from
    ''' the slot number, it runs the same steps.
    ''' </summary>
    Private Sub TaTmeChckBox10_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox10.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            ' The Checked branch only ticks the date box; it does not touch any label. Slot 10's
            ' functionNum10 becomes visible only when Timer98_Tick fires the slot.
            If TaTmeChckBox10.CheckState = CheckState.Checked Then
                TaDtChckBox10.CheckState = CheckState.Checked
            Else
                TaDtChckBox10.CheckState = CheckState.Unchecked
                TaTmeChckBox10.CheckState = CheckState.Unchecked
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
            ' Slot 10 is armed here when both its boxes are ticked. TaskDue then decides the tick
            ' on which it fires, using TAdateBox10 and TAtimeBox10.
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
    ''' A task is due once the date and time in its boxes, as typed or put there by the putters,
    ''' are not later than now. Text that is not a date or a time never falls due.
    ''' </summary>
    Function TaskDue(ByVal dateBox As TextBox, ByVal timeBox As TextBox) As Boolean
        ' DateValue and TimeValue parse with the current culture's formats and throw on text they
        ' cannot read, including empty text. The Catch turns that into False, so a slot with a
        ' blank or malformed box stays armed but never fires.
        Try
            ' DateValue gives the date at midnight, and TimeOfDay of the TimeValue result is the
            ' clock part, so the sum is one moment. Example: a date box holding today and a time
            ' box of 14:30 give today at 14:30:00; at 14:29:59 the result is False, and from
            ' 14:30:00 on it is True. Because the test is not-later-than, a moment long past is
            ' due on the very next tick.
            Return DateValue(dateBox.Text).Add(TimeValue(timeBox.Text).TimeOfDay) <= Now
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The date and time clock. Each task whose date and time boxes are ticked runs its action
    ''' code through songsearching3 once it falls due; songsearching3 unticks the task's time box,
    ''' and so its date box, so the task runs once.
    ''' </summary>
    Private Sub Timer98_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer98.Tick
        ' An exception from any slot, including one thrown inside songsearching3, skips the
        ' remaining slots for this tick. Those slots are tested again on the next tick if their
        ' boxes are still ticked.
        Try
            ' TimeOfDay and Today are Date values turned into text by the implicit String
            ' conversion. A Date with the default date part prints as a time only, and Today, set
            ' at midnight, prints as a date only. Both labels refresh on every tick, whether or
            ' not a slot fires.
            STimeLabel.Text = TimeOfDay
            DaTeLabel.Text = Today
            ' The activate pair is tested first and TA slots 1 to 12 follow in order, so slots
            ' that fall due on the same tick run their actions in that order. And does not
            ' short-circuit, so TaskDue runs for every slot on every tick, even unticked ones, and
            ' its Catch absorbs unreadable text.
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True And TaskDue(dateBox1, TimeBox1) Then
                ' songsearching3 receives the slot's time checkbox along with its opt box. The
                ' display below reads OPTTimeBox1 after the call returns, so functionNum shows
                ' that box's text as it stands afterwards.
                songsearching3(TimechkActivatebox1, OPTTimeBox1)
                ' These labels are made visible only here. A fired slot's labels stay on screen
                ' until a CheckedChanged handler runs its pass while that slot is unarmed.
                funtionlabel.Visible = True
                functionNum.Text = OPTTimeBox1.Text
                functionNum.Visible = True
            End If
            ' Each TA slot tests its TAdateBox and TAtimeBox text to see whether it is due. It
            ' then passes its TaTmeChckBox and TAOpTtimeBox to songsearching3 and shows the opt
            ' text in the functionNum label with its own number.
            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True And TaskDue(TAdateBox1, TAtimeBox1) Then
                songsearching3(TaTmeChckBox1, TAOpTtimeBox1)
                funtionlabel.Visible = True
                functionNum1.Text = TAOpTtimeBox1.Text
                functionNum1.Visible = True
            End If
            If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True And TaskDue(TAdateBox2, TAtimeBox2) Then
                songsearching3(TaTmeChckBox2, TAOpTtimeBox2)
                funtionlabel.Visible = True
                functionNum2.Text = TAOpTtimeBox2.Text
                functionNum2.Visible = True
            End If
            If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True And TaskDue(TAdateBox3, TAtimeBox3) Then
                songsearching3(TaTmeChckBox3, TAOpTtimeBox3)
                funtionlabel.Visible = True
                functionNum3.Text = TAOpTtimeBox3.Text
                functionNum3.Visible = True
            End If
            ' Example: TA slot 4 is armed, TAdateBox4 holds today's date and TAtimeBox4 reads
            ' 09:00. The slot fires on the first tick at or after 09:00 and copies TAOpTtimeBox4's
            ' text into functionNum4.
            If TaDtChckBox4.Checked = True And TaTmeChckBox4.Checked = True And TaskDue(TAdateBox4, TAtimeBox4) Then
                songsearching3(TaTmeChckBox4, TAOpTtimeBox4)
                funtionlabel.Visible = True
                functionNum4.Text = TAOpTtimeBox4.Text
                functionNum4.Visible = True
            End If
            If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True And TaskDue(TAdateBox5, TAtimeBox5) Then
                songsearching3(TaTmeChckBox5, TAOpTtimeBox5)
                funtionlabel.Visible = True
                functionNum5.Text = TAOpTtimeBox5.Text
                functionNum5.Visible = True
            End If
            ' Slots 6 to 10 are the ones armed by the handlers above. A slot armed after its
            ' moment has already passed fires on the next tick.
            If TaDtChckBox6.Checked = True And TaTmeChckBox6.Checked = True And TaskDue(TAdateBox6, TAtimeBox6) Then
                songsearching3(TaTmeChckBox6, TAOpTtimeBox6)
                funtionlabel.Visible = True
                functionNum6.Text = TAOpTtimeBox6.Text
                functionNum6.Visible = True
            End If
            If TaDtChckBox7.Checked = True And TaTmeChckBox7.Checked = True And TaskDue(TAdateBox7, TAtimeBox7) Then
                songsearching3(TaTmeChckBox7, TAOpTtimeBox7)
                funtionlabel.Visible = True
                functionNum7.Text = TAOpTtimeBox7.Text
                functionNum7.Visible = True
            End If
            If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True And TaskDue(TAdateBox8, TAtimeBox8) Then
                songsearching3(TaTmeChckBox8, TAOpTtimeBox8)
                funtionlabel.Visible = True
                functionNum8.Text = TAOpTtimeBox8.Text
                functionNum8.Visible = True
            End If
            If TaDtChckBox9.Checked = True And TaTmeChckBox9.Checked = True And TaskDue(TAdateBox9, TAtimeBox9) Then
                songsearching3(TaTmeChckBox9, TAOpTtimeBox9)
                funtionlabel.Visible = True
                functionNum9.Text = TAOpTtimeBox9.Text
                functionNum9.Visible = True
            End If
            If TaDtChckBox10.Checked = True And TaTmeChckBox10.Checked = True And TaskDue(TAdateBox10, TAtimeBox10) Then
                songsearching3(TaTmeChckBox10, TAOpTtimeBox10)
                funtionlabel.Visible = True
                functionNum10.Text = TAOpTtimeBox10.Text
                functionNum10.Visible = True
            End If
            If TaDtChckBox11.Checked = True And TaTmeChckBox11.Checked = True And TaskDue(TAdateBox11, TAtimeBox11) Then
                songsearching3(TaTmeChckBox11, TAOpTtimeBox11)
                funtionlabel.Visible = True
                functionNum11.Text = TAOpTtimeBox11.Text
                functionNum11.Visible = True
            End If
            ' funtionlabel is shared and becomes visible when any slot fires on this tick. Each
            ' functionNum label shows only its own slot's opt text.
            If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True And TaskDue(TAdateBox12, TAtimeBox12) Then
                songsearching3(TaTmeChckBox12, TAOpTtimeBox12)
                funtionlabel.Visible = True
                functionNum12.Text = TAOpTtimeBox12.Text
                functionNum12.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

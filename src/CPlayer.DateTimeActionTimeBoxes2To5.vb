' These handlers keep the paired date and time activation checkboxes in step for slots 12, 2, 3, 4
' and 5, and refresh which date/time actions are armed. Each handler first switches the form into
' date/time function mode by ticking that mode box and clearing the song, photo and index-song
' mode boxes. It then copies the changed box's state onto its partner box. Finally it scans the
' same fixed list of thirteen date/time checkbox pairs: a fully ticked pair enables Timer98, and
' any other pair hides its own labels and the shared funtionlabel. Nothing here ever sets
' Timer98.Enabled to False or sets a label's Visible to True.
Imports System.Security.Cryptography
Imports WMPLib
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Drawing2D
Imports AxShockwaveFlashObjects
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Activation Time And Date Check"


    ''' <summary>
    ''' Runs when the date box of slot 12 changes, unlike the other handlers here, which run on the
    ''' time box of their slot. The date box drives the time box, so ticking date 12 also ticks time
    ''' 12. The rest of the body repeats the same thirteen-pair scan used by every handler in this
    ''' region, so the armed state of all slots is rebuilt whichever box was clicked.
    ''' </summary>
    Private Sub TaDtChckBox12_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaDtChckBox12.CheckedChanged

        ' Any exception is swallowed by the empty Catch. A failure partway through keeps the
        ' assignments already made and skips every pair block after the failing one, with no
        ' message to the user.
        Try
            ' Changing a box's state from code raises that box's CheckedChanged event just as a
            ' click would, but only when the state actually changes. When the form is already in
            ' date/time mode, these four lines change nothing and raise nothing.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked


            ' The check uses CheckState rather than Checked, so only a fully Checked box counts as
            ' ticked. An Indeterminate date box falls into the Else branch and is cleared.
            If TaDtChckBox12.CheckState = CheckState.Checked Then

                TaTmeChckBox12.CheckState = CheckState.Checked

            Else
                ' The Else branch runs for Unchecked and for Indeterminate. For Unchecked, this
                ' assignment changes nothing. For Indeterminate, it flips Checked from True to
                ' False, which raises this same handler again. That second pass takes this branch
                ' with no further change, so the handler re-enters at most once.
                TaDtChckBox12.CheckState = CheckState.Unchecked
                TaTmeChckBox12.CheckState = CheckState.Unchecked

            End If

            ' This first pair uses two differently named activation boxes, not a TaDt/TaTme pair.
            ' Its Else branch is the only place in the scan that hides functionNum and mfLabel1,
            ' so it must stay alongside the numbered pairs.
            If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then

                ' The mode box is read again here instead of being assumed from the assignment
                ' above. The timer therefore starts only if date/time mode is still Checked after
                ' the mode assignments and any events they raised.
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    ' Enabling an already enabled timer has no further effect, so several complete
                    ' pairs in one scan still leave a single running Timer98. No handler in this
                    ' region stops it when pairs are later cleared.
                    Timer98.Enabled = True

                End If

            Else

                ' funtionlabel is shared by every pair and is hidden in every Else branch. If even
                ' one of the thirteen pairs is incomplete, it ends the scan hidden, whatever the
                ' other pairs hold.
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False

            End If

            ' Slot 1's numbered pair shares faLabel1 with the activation pair above. If either
            ' pair is incomplete, faLabel1 ends up hidden.
            If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                ' Unlike slots 2 to 8, this Else branch hides no mfLabel1. The first pair's Else
                ' branch is the only block in the scan that hides that label.
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If

            ' Slots 2 to 8 follow one pattern. A complete pair arms the timer; an incomplete pair
            ' hides funtionlabel plus that slot's functionNum, faLabel and mfLabel.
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


            ' The "And" operator evaluates both sides here. With plain Boolean properties, this
            ' gives the same result as AndAlso.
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


            ' Slots 9 to 12 hide only funtionlabel and their own functionNum. No fa or mf label is
            ' touched for these slots anywhere in the scan.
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

            ' Slot 12 is checked last, after the mirroring step at the top. The pair therefore
            ' reflects the state just written: ticking date 12 has already ticked time 12, so this
            ' pair is complete and the timer is armed.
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
    ''' Runs when slot 2's time box changes. This handler and the handlers for slots 3 to 5 treat
    ''' the time box as the driver and the date box as the follower, the reverse of the slot 12
    ''' handler above.
    ''' </summary>
    Private Sub TaTmeChckBox2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox2.CheckedChanged

        Try
            ' These mode assignments run on every change, even when the time box is being
            ' unticked. Clearing a time box still forces the form out of song, photo and
            ' index-song mode.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked


            ' Ticking time 2 ticks date 2. Unticking time 2 clears both boxes, so neither half of
            ' the slot is left set on its own.
            If TaTmeChckBox2.CheckState = CheckState.Checked Then

                TaDtChckBox2.CheckState = CheckState.Checked

            Else
                TaDtChckBox2.CheckState = CheckState.Unchecked
                ' This re-sets the box that raised the event. It only changes something when the
                ' box was Indeterminate, which triggers one extra pass through this handler.
                TaTmeChckBox2.CheckState = CheckState.Unchecked

            End If

            ' From here on, the scan is the same as in the slot 12 handler. It evaluates all
            ' thirteen pairs, not just slot 2, so a change to one slot can hide labels that belong
            ' to other slots.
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

            ' Example: with date 2 and time 1 already ticked, ticking time 2 makes pair 2
            ' complete, so the timer is enabled. Pair 1 stays incomplete, so functionNum1,
            ' faLabel1 and funtionlabel are hidden in the same pass.
            If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                ' Because the mirroring step runs first, unticking time 2 always reaches this
                ' branch: date 2 was just cleared, so pair 2 cannot be complete.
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


            ' Slot 5 is evaluated even though this handler belongs to slot 2. A complete slot 5
            ' pair re-arms the timer here too.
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


            ' Slot 9 has no fa or mf label hidden, unlike slots 2 to 8.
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
    ''' Runs when slot 3's time box changes. Apart from the slot whose date box is mirrored, the
    ''' body matches the slot 2 handler line for line.
    ''' </summary>
    Private Sub TaTmeChckBox3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox3.CheckedChanged

        Try
            ' Whatever slot 3's new state, the form is put into date/time mode before anything
            ' else, so the mode boxes never stay in song, photo or index-song mode after this
            ' handler runs.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked


            ' Mirrors time 3 onto date 3. After this block, both boxes of slot 3 are either
            ' Checked or Unchecked together.
            If TaTmeChckBox3.CheckState = CheckState.Checked Then

                TaDtChckBox3.CheckState = CheckState.Checked

            Else
                TaDtChckBox3.CheckState = CheckState.Unchecked
                TaTmeChckBox3.CheckState = CheckState.Unchecked

            End If

            ' The activation pair is tested first in every handler. Its result does not depend on
            ' which slot changed.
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

            ' Example: ticking time 3 with every other box clear ticks date 3, so this pair arms
            ' the timer. All twelve other pairs fail, which hides their labels and funtionlabel,
            ' even though slot 3 is now armed.
            If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                ' Hiding is the only label change made here. Labels hidden by an earlier pass stay
                ' hidden, even after their pair is later completed.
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


            ' Each slot's test reads the live checkbox properties at this moment. Any state
            ' changed by events raised earlier in this handler is already visible here.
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

            ' Slot 12 is tested in every handler. A complete slot 12 pair keeps arming Timer98,
            ' whichever slot's box was changed.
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
    ''' Runs when slot 4's time box changes, following the same three steps: force date/time mode,
    ''' mirror onto date 4, then rescan all pairs.
    ''' </summary>
    Private Sub TaTmeChckBox4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox4.CheckedChanged

        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked


            ' Only a fully Checked time box ticks date 4. Unchecked or Indeterminate clears both
            ' boxes of the slot.
            If TaTmeChckBox4.CheckState = CheckState.Checked Then

                TaDtChckBox4.CheckState = CheckState.Checked

            Else
                TaDtChckBox4.CheckState = CheckState.Unchecked
                TaTmeChckBox4.CheckState = CheckState.Unchecked

            End If

            ' If the activation pair is incomplete, this block hides functionNum, faLabel1 and
            ' mfLabel1. The later slot 1 block can hide faLabel1 again, but it never shows it.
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

            ' Slot 4's own pair is tested after the mirroring step, so it is complete exactly when
            ' time 4 was just ticked. The exception is a case where another pair's event handling
            ' has since changed date 4.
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


            ' The remaining blocks do not depend on slot 4. They recompute the armed state and
            ' label visibility for the other slots, just as any other handler would.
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


            ' Slots 9 to 12 leave their fa and mf labels untouched, so only funtionlabel and
            ' functionNum9 to functionNum12 can be hidden for them.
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
    ''' Runs when slot 5's time box changes. This is the last of the time-driven handlers and uses
    ''' the same scan order: activation pair, then slots 1 to 12.
    ''' </summary>
    Private Sub TaTmeChckBox5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaTmeChckBox5.CheckedChanged

        Try
            ' As in every handler here, changing a slot's time box clears the song, photo and
            ' index-song mode boxes, even if the change is an untick.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked


            ' Ticking time 5 ticks date 5. Any other state of time 5 clears date 5 and time 5
            ' together.
            If TaTmeChckBox5.CheckState = CheckState.Checked Then

                TaDtChckBox5.CheckState = CheckState.Checked

            Else
                ' Clearing date 5 here can raise date 5's own CheckedChanged event before the scan
                ' below runs.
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


            ' Example: after time 5 is ticked, date 5 is ticked by the mirroring step, so this
            ' pair is complete. With date/time mode on, Timer98 is enabled and slot 5's labels are
            ' left as they were.
            If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                ' Reached when time 5 was unticked or was Indeterminate. Both cases leave date 5
                ' clear, so slot 5's number and fa and mf labels are hidden.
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

            ' Slot 12 is the last pair tested. By this point, any complete pair earlier in the
            ' scan has already enabled the timer.
            If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True Then

                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then


                    Timer98.Enabled = True

                End If
            Else

                ' Whether or not any other pair is armed, an incomplete slot 12 leaves
                ' funtionlabel hidden. The same is true of every other incomplete pair in the
                ' scan.
                funtionlabel.Visible = False
                functionNum12.Visible = False

            End If

        Catch

        End Try


    End Sub


#End Region

End Class

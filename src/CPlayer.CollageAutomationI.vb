' Applies one randomly chosen layout change to the player form each time CollageAutomationI runs,
' but only while the smart-collage checkbox is ticked. A single random number from 1 to 94 picks
' at most one branch. That branch changes visibility, sizes or CheckState values on the form's
' picture boxes, player groups and option checkboxes. Several branches read the eight ProgressBar
' values, or the sixteen picture-list count labels, to decide for each player or picture slot
' whether to switch an effect on or collapse the player. Nothing is reset between calls, so the
' form's look is the sum of all earlier draws until a branch that hides or unchecks things comes
' up. Option Compare Text makes the label comparisons below culture-aware, case-insensitive string
' comparisons, not numeric ones.
Option Compare Text
Imports System.Math
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is on the form's controls. Setting
    ''' a CheckBox's CheckState raises that box's state-change events when the value actually
    ''' changes, so any handlers wired to these boxes run during this call, in the order the
    ''' assignments appear. The outer Try swallows any exception that escapes a branch, so the
    ''' caller never sees a failure and the changes made before it stay in place.
    ''' </summary>
    Sub CollageAutomationI()
        Try
            ' This checkbox is the master switch. When it is unchecked or indeterminate the method
            ' does nothing at all and does not even draw a random number, so no selected outcome
            ' is skipped or consumed.
            If ActvSmartCollage.CheckState = CheckState.Checked Then
                ' Rnd returns a Single at least 0 and below 1, so 94 * Rnd() + 1 lies in [1, 95),
                ' and Int truncates that to a whole number from 1 to 94, each about equally
                ' likely. Example: Rnd() = 0.5 gives 48, which picks the 47/48 branch; Rnd() =
                ' 0.999 gives 94.906, truncated to 94; Rnd() = 0 gives 1, which no branch tests,
                ' so that draw changes nothing.
                Dim CollageSelector As Integer = CInt(Int(94 * Rnd() + 1))
                ' The If blocks below test disjoint values of CollageSelector, so at most one of
                ' them runs per call, even though they are separate Ifs rather than ElseIf. Most
                ' accept two values, which gives each roughly a 2 in 94 chance per call.
                If (CollageSelector = 2) Or (CollageSelector = 3) Then
                    ' This assignment sits outside the inner Try. An exception here goes straight
                    ' to the outer Catch and skips all eight slot checks below.
                    DjPicbox8.Visible = True
                    Try
                        ' The label text is compared with "0" as a string. "3" passes, and so does
                        ' "12", because its first character sorts after "0". "0" itself and an
                        ' empty label fail, so an empty slot leaves its PicChngeSel box as it was.
                        ' An unchecked slot is never unchecked here; the method only adds checks.
                        If PiclistboxLbQty1.Text > "0" Then
                            ' ActivarSelectores1 and RandomPicMvmnts1 are shared by slots 1 to 8.
                            ' Only the first passing slot actually changes their state; each later
                            ' passing slot assigns the value they already have, which raises no
                            ' further change event. If all eight labels fail, both keep whatever
                            ' state earlier calls left.
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel1.CheckState = CheckState.Checked
                        End If
                        ' The slots are tested strictly in order from 1 to 8. If reading one label
                        ' throws, the empty Catch skips that slot and every later one, while the
                        ' boxes already checked for earlier slots stay checked.
                        If PiclistboxLbQty2.Text > "0" Then
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel2.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty3.Text > "0" Then
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel3.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty4.Text > "0" Then
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel4.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty5.Text > "0" Then
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel5.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty6.Text > "0" Then
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel6.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty7.Text > "0" Then
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel7.CheckState = CheckState.Checked
                        End If
                        ' Slot 8 is the last of the first picture group. A passing label here
                        ' still checks the two shared boxes, so the outcome for them is the same
                        ' whichever slot passes.
                        If PiclistboxLbQty8.Text > "0" Then
                            ActivarSelectores1.CheckState = CheckState.Checked
                            RandomPicMvmnts1.CheckState = CheckState.Checked
                            PicChngeSel8.CheckState = CheckState.Checked
                        End If
                    Catch
                    End Try
                End If
                ' This is the second picture group. The per-slot string test is the same as in the
                ' branch above, but it runs over labels 9 to 16 and their PicChngeSel boxes and
                ' drives ActivarSelectores2 and RandomPicMvmnts2 instead. DjPicbox7 is shown
                ' inside the Try here, so a failure on it skips everything that follows.
                If (CollageSelector = 4) Or (CollageSelector = 5) Then
                    Try
                        DjPicbox7.Visible = True
                        ' The second front-picture pair is checked before any label is read. So it
                        ' ends up checked even when all eight slots hold "0" or are empty.
                        FrontSelect2.CheckState = CheckState.Checked
                        FrontPicTimAct2.CheckState = CheckState.Checked
                        ' "10" or "9" pass this test because their first character sorts after
                        ' "0". A label showing "0" leaves PicChngeSel9 untouched.
                        If PiclistboxLbQty9.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel9.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty10.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel10.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty11.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel11.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty12.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel12.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty13.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel13.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty14.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel14.CheckState = CheckState.Checked
                        End If
                        If PiclistboxLbQty15.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel15.CheckState = CheckState.Checked
                        End If
                        ' Slot 16 closes the second group. The first group's boxes are never
                        ' touched in this branch, so the two groups' selector states develop
                        ' independently across calls.
                        If PiclistboxLbQty16.Text > "0" Then
                            ActivarSelectores2.CheckState = CheckState.Checked
                            RandomPicMvmnts2.CheckState = CheckState.Checked
                            PicChngeSel16.CheckState = CheckState.Checked
                        End If
                    Catch
                    End Try
                End If

                ' Shows DjPicbox6, checks the fifth front pair and hides all eight ChordsDJList
                ' controls. DjPicbox1 is shown after the Try.
                If (CollageSelector = 6) Or (CollageSelector = 7) Then
                    Try
                        DjPicbox6.Visible = True
                        FrontSelect5.CheckState = CheckState.Checked
                        FrontPicTimAct5.CheckState = CheckState.Checked
                        ' Nothing in this method makes the ChordsDJList controls visible again.
                        ' Once this branch has run, they stay hidden as far as this method is
                        ' concerned.
                        ChordsDJList1.Visible = False
                        ChordsDJList2.Visible = False
                        ChordsDJList3.Visible = False
                        ChordsDJList4.Visible = False
                        ChordsDJList5.Visible = False
                        ChordsDJList6.Visible = False
                        ChordsDJList7.Visible = False
                        ChordsDJList8.Visible = False
                    Catch
                    End Try
                    ' This runs after End Try, so DjPicbox1 becomes visible even when one of the
                    ' assignments above threw and the empty Catch swallowed it.
                    DjPicbox1.Visible = True
                End If


                ' This branch only shows DjPicbox1. The 25/26 branch does exactly the same, so
                ' this bare outcome has about a 4 in 94 chance per call. Other branches also show
                ' DjPicbox1 alongside further changes.
                If (CollageSelector = 8) Or (CollageSelector = 9) Then
                    Try
                        DjPicbox1.Visible = True
                    Catch
                    End Try
                End If
                ' Shows DjPicbox7 and checks the first front pair. The 47/48, 59/60 and 89/90
                ' branches check this same pair together with different picture boxes, or with
                ' none.
                If (CollageSelector = 10) Or (CollageSelector = 11) Then
                    Try
                        DjPicbox7.Visible = True
                        FrontSelect1.CheckState = CheckState.Checked
                        FrontPicTimAct1.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Shows DjPicbox5 and checks the second front pair. The 4/5, 55/56 and 63/64
                ' branches also check this pair.
                If (CollageSelector = 12) Or (CollageSelector = 13) Then
                    Try
                        DjPicbox5.Visible = True
                        FrontSelect2.CheckState = CheckState.Checked
                        FrontPicTimAct2.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Shows DjPicbox4 and checks the third front pair, as the 57/58, 65/66 and 91/92
                ' branches also do. The two assignments are always made together, with FrontSelect
                ' first.
                If (CollageSelector = 14) Or (CollageSelector = 15) Then
                    Try
                        DjPicbox4.Visible = True
                        FrontSelect3.CheckState = CheckState.Checked
                        FrontPicTimAct3.CheckState = CheckState.Checked
                    Catch
                    End Try

                End If
                ' Only DjPicbox3 changes here. The 81/82 branch does exactly the same, and the
                ' 57/58 and 59/60 branches show it along with a front pair.
                If (CollageSelector = 16) Or (CollageSelector = 17) Then
                    Try
                        DjPicbox3.Visible = True
                    Catch
                    End Try
                End If

                ' Shows DjPicbox2, then decides for each of the eight players between motion and
                ' removal by its ProgressBar value. Above 5 checks that player's movingP box and
                ' the shared PlayerTimActv; 5 or less shrinks its PlayerGroup to 0 by 0 and hides
                ' its cmplayer. Example: with ProgressBar1 at 40 and ProgressBar2 at 5, player 1
                ' gets movingP1 checked while player 2's group collapses.
                If (CollageSelector = 18) Or (CollageSelector = 19) Then
                    Try
                        DjPicbox2.Visible = True
                        ' The threshold is strict, so a value of exactly 5 counts as too low.
                        ' PlayerTimActv is checked by any player that passes, and keeps its
                        ' earlier state when all eight are at 5 or below.
                        If ProgressBar1.Value > 5 Then
                            movingP1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            ' Setting the size to (0, 0) makes the group take no space, while
                            ' cmplayer is hidden through Visible. No branch in this method
                            ' restores a PlayerGroup size, so a collapsed group stays collapsed
                            ' across later calls.
                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            cmplayer1.Visible = False
                        End If
                        If ProgressBar2.Value > 5 Then
                            movingP2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            cmplayer2.Visible = False
                        End If
                        If ProgressBar3.Value > 5 Then
                            movingP3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            cmplayer3.Visible = False
                        End If
                        ' If reading a ProgressBar or setting a control throws, the Catch abandons
                        ' the remaining players in this branch and leaves them as they were. The
                        ' players already processed keep their new state.
                        If ProgressBar4.Value > 5 Then
                            movingP4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            cmplayer4.Visible = False
                        End If
                        If ProgressBar5.Value > 5 Then
                            movingP5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            cmplayer5.Visible = False
                        End If
                        If ProgressBar6.Value > 5 Then
                            movingP6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            cmplayer6.Visible = False
                        End If
                        If ProgressBar7.Value > 5 Then
                            movingP7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            cmplayer7.Visible = False
                        End If

                        ' Player 8 is the last. After this check, PlayerTimActv is checked exactly
                        ' when at least one of the eight ProgressBar values was above 5, or when
                        ' it was already checked before the call.
                        If ProgressBar8.Value > 5 Then
                            movingP8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            cmplayer8.Visible = False
                        End If
                    Catch
                    End Try

                End If
                ' 20 is the only value tested alone, so this branch is about half as likely as any
                ' paired one, roughly 1 in 94. It has the same effect as the 75/76 branch.
                If (CollageSelector = 20) Then
                    Try
                        DjPicbox2.Visible = True
                    Catch
                    End Try
                End If
                ' Shows DjPicbox6 and checks MovingScrnPActiv. The 33/34 branch checks
                ' MovingScrnPActiv too, but hides DjPicbox5 to DjPicbox8, including this one.
                If (CollageSelector = 21) Or (CollageSelector = 22) Then
                    Try
                        DjPicbox6.Visible = True
                        MovingScrnPActiv.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If

                ' The per-player move-or-collapse logic is the same as in the 18/19 branch, but no
                ' picture box is shown. Together the two give this outcome a 4 in 94 chance per
                ' call.
                If (CollageSelector = 23) Or (CollageSelector = 24) Then
                    Try
                        ' Example: if every ProgressBar reads 0, all eight groups collapse to 0 by
                        ' 0, all eight cmplayer controls are hidden, and PlayerTimActv is left
                        ' alone.
                        If ProgressBar1.Value > 5 Then
                            movingP1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            cmplayer1.Visible = False
                        End If
                        If ProgressBar2.Value > 5 Then
                            movingP2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            cmplayer2.Visible = False
                        End If
                        If ProgressBar3.Value > 5 Then
                            movingP3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else
                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            cmplayer3.Visible = False
                        End If
                        If ProgressBar4.Value > 5 Then
                            movingP4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            cmplayer4.Visible = False
                        End If
                        If ProgressBar5.Value > 5 Then
                            movingP5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            cmplayer5.Visible = False
                        End If
                        If ProgressBar6.Value > 5 Then
                            movingP6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            cmplayer6.Visible = False
                        End If
                        If ProgressBar7.Value > 5 Then
                            movingP7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            cmplayer7.Visible = False
                        End If
                        If ProgressBar8.Value > 5 Then
                            movingP8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            cmplayer8.Visible = False
                        End If
                    Catch
                    End Try
                End If
                ' Has the same effect as the 8/9 branch and only makes DjPicbox1 visible.
                If (CollageSelector = 25) Or (CollageSelector = 26) Then
                    Try
                        DjPicbox1.Visible = True
                    Catch
                    End Try
                End If
                ' Shows DjPicbox8 and checks the fourth front pair. The 67/68 branch checks the
                ' same pair without showing any picture box.
                If (CollageSelector = 27) Or (CollageSelector = 28) Then
                    Try
                        DjPicbox8.Visible = True
                        FrontSelect4.CheckState = CheckState.Checked
                        FrontPicTimAct4.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Bounce version of the move-or-collapse pattern: a player above 5 gets its
                ' playerbounce box checked instead of movingP. The 35/36, 37/38, 39/40 and 41/42
                ' branches run identical per-player code, so this outcome covers ten of the 94
                ' values, about 10.6% of draws while the smart collage is on.
                If (CollageSelector = 29) Or (CollageSelector = 30) Then
                    Try
                        If ProgressBar1.Value > 5 Then
                            ' Nothing here unchecks the player's movingP box. A movingP box
                            ' checked by an earlier call stays checked alongside the bounce box.
                            playerbounce1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            ' The collapse step is the same as in the moving branches. So a player
                            ' at 5 or below disappears from the layout whichever of the two
                            ' effects was drawn.
                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            cmplayer1.Visible = False
                        End If
                        If ProgressBar2.Value > 5 Then
                            playerbounce2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            cmplayer2.Visible = False
                        End If
                        If ProgressBar3.Value > 5 Then
                            playerbounce3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            cmplayer3.Visible = False
                        End If
                        If ProgressBar4.Value > 5 Then
                            playerbounce4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            cmplayer4.Visible = False
                        End If
                        If ProgressBar5.Value > 5 Then
                            playerbounce5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            cmplayer5.Visible = False
                        End If
                        If ProgressBar6.Value > 5 Then
                            playerbounce6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            cmplayer6.Visible = False
                        End If
                        If ProgressBar7.Value > 5 Then
                            playerbounce7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            cmplayer7.Visible = False
                        End If
                        If ProgressBar8.Value > 5 Then
                            playerbounce8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            cmplayer8.Visible = False
                        End If
                    Catch
                    End Try
                End If
                ' Hides only the first four DjPicbox controls. DjPicbox5 to DjPicbox8 keep
                ' whatever visibility earlier calls gave them.
                If (CollageSelector = 31) Or (CollageSelector = 32) Then
                    Try
                        DjPicbox1.Visible = False
                        DjPicbox2.Visible = False
                        DjPicbox3.Visible = False
                        DjPicbox4.Visible = False
                    Catch
                    End Try
                End If

                ' Checks MovingScrnPActiv and hides the other four picture boxes. Draws of 31/32
                ' and 33/34 in any order, across two calls, hide all eight, which the 87/88 branch
                ' does in one step.
                If (CollageSelector = 33) Or (CollageSelector = 34) Then
                    Try
                        MovingScrnPActiv.CheckState = CheckState.Checked
                        DjPicbox5.Visible = False
                        DjPicbox6.Visible = False
                        DjPicbox7.Visible = False
                        DjPicbox8.Visible = False
                    Catch
                    End Try
                End If
                ' Same code as the 29/30 branch. Each repeated pair adds another 2 in 94 to the
                ' chance of the bounce-or-collapse outcome.
                If (CollageSelector = 35) Or (CollageSelector = 36) Then
                    Try
                        If ProgressBar1.Value > 5 Then
                            playerbounce1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            cmplayer1.Visible = False
                        End If
                        If ProgressBar2.Value > 5 Then
                            playerbounce2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            cmplayer2.Visible = False
                        End If
                        If ProgressBar3.Value > 5 Then
                            playerbounce3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            cmplayer3.Visible = False
                        End If
                        If ProgressBar4.Value > 5 Then
                            playerbounce4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            cmplayer4.Visible = False
                        End If
                        If ProgressBar5.Value > 5 Then
                            playerbounce5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            cmplayer5.Visible = False
                        End If
                        If ProgressBar6.Value > 5 Then
                            playerbounce6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            cmplayer6.Visible = False
                        End If
                        If ProgressBar7.Value > 5 Then
                            playerbounce7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            cmplayer7.Visible = False
                        End If
                        If ProgressBar8.Value > 5 Then
                            playerbounce8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            cmplayer8.Visible = False
                        End If
                    Catch
                    End Try
                End If
                ' Again the same bounce-or-collapse logic. Changing the threshold or the controls
                ' here without also changing the sibling branches would make the values 29 to 42
                ' behave differently from one another.
                If (CollageSelector = 37) Or (CollageSelector = 38) Then
                    Try
                        If ProgressBar1.Value > 5 Then
                            playerbounce1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            cmplayer1.Visible = False
                        End If
                        If ProgressBar2.Value > 5 Then
                            playerbounce2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            cmplayer2.Visible = False
                        End If
                        If ProgressBar3.Value > 5 Then
                            playerbounce3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            cmplayer3.Visible = False
                        End If
                        If ProgressBar4.Value > 5 Then
                            playerbounce4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            cmplayer4.Visible = False
                        End If
                        If ProgressBar5.Value > 5 Then
                            playerbounce5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            cmplayer5.Visible = False
                        End If
                        If ProgressBar6.Value > 5 Then
                            playerbounce6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            cmplayer6.Visible = False
                        End If
                        If ProgressBar7.Value > 5 Then
                            playerbounce7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            cmplayer7.Visible = False
                        End If
                        If ProgressBar8.Value > 5 Then
                            playerbounce8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            cmplayer8.Visible = False
                        End If
                    Catch
                    End Try
                End If

                ' The last plain copy of the bounce-or-collapse branch. The next branch adds one
                ' picture box in front of the same code.
                If (CollageSelector = 39) Or (CollageSelector = 40) Then
                    Try
                        If ProgressBar1.Value > 5 Then
                            playerbounce1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            cmplayer1.Visible = False
                        End If
                        If ProgressBar2.Value > 5 Then
                            playerbounce2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            cmplayer2.Visible = False
                        End If
                        If ProgressBar3.Value > 5 Then
                            playerbounce3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            cmplayer3.Visible = False
                        End If
                        If ProgressBar4.Value > 5 Then
                            playerbounce4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            cmplayer4.Visible = False
                        End If
                        If ProgressBar5.Value > 5 Then
                            playerbounce5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            cmplayer5.Visible = False
                        End If
                        If ProgressBar6.Value > 5 Then
                            playerbounce6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            cmplayer6.Visible = False
                        End If
                        If ProgressBar7.Value > 5 Then
                            playerbounce7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            cmplayer7.Visible = False
                        End If
                        If ProgressBar8.Value > 5 Then
                            playerbounce8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            cmplayer8.Visible = False
                        End If
                    Catch
                    End Try
                End If
                ' Same bounce logic, preceded by showing DjPicbox4 outside the inner Try. The box
                ' therefore appears even if the per-player checks throw.
                If (CollageSelector = 41) Or (CollageSelector = 42) Then
                    ' An exception on this line skips the whole per-player block and is swallowed
                    ' by the outer Catch instead of the inner one.
                    DjPicbox4.Visible = True
                    Try
                        If ProgressBar1.Value > 5 Then
                            playerbounce1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            cmplayer1.Visible = False
                        End If
                        If ProgressBar2.Value > 5 Then
                            playerbounce2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            cmplayer2.Visible = False
                        End If
                        If ProgressBar3.Value > 5 Then
                            playerbounce3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            cmplayer3.Visible = False
                        End If
                        If ProgressBar4.Value > 5 Then
                            playerbounce4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            cmplayer4.Visible = False
                        End If
                        If ProgressBar5.Value > 5 Then
                            playerbounce5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            cmplayer5.Visible = False
                        End If
                        If ProgressBar6.Value > 5 Then
                            playerbounce6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            cmplayer6.Visible = False
                        End If
                        If ProgressBar7.Value > 5 Then
                            playerbounce7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            cmplayer7.Visible = False
                        End If
                        If ProgressBar8.Value > 5 Then
                            playerbounce8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        Else

                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            cmplayer8.Visible = False
                        End If
                    Catch
                    End Try
                End If
                ' Unlike the bounce branches above, this one ignores the ProgressBar values. It
                ' hides DjPicbox5 to DjPicbox8 and checks all eight playerbounce boxes plus
                ' PlayerTimActv, so players at 5 or below also get bounce checked and none are
                ' collapsed.
                If (CollageSelector = 43) Or (CollageSelector = 44) Then
                    ' These four assignments sit outside the inner Try. An exception here falls to
                    ' the outer Catch and skips the bounce checks entirely.
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                    Try

                        playerbounce1.CheckState = CheckState.Checked
                        playerbounce2.CheckState = CheckState.Checked
                        playerbounce3.CheckState = CheckState.Checked
                        playerbounce4.CheckState = CheckState.Checked
                        playerbounce5.CheckState = CheckState.Checked
                        playerbounce6.CheckState = CheckState.Checked
                        playerbounce7.CheckState = CheckState.Checked
                        playerbounce8.CheckState = CheckState.Checked
                        ' PlayerTimActv is checked last, after all eight bounce boxes. Its change
                        ' event, if any, therefore fires after theirs.
                        PlayerTimActv.CheckState = CheckState.Checked
                    Catch
                    End Try


                End If
                ' Undoes the bounce setup: all eight playerbounce boxes and PlayerTimActv are
                ' unchecked, and the fifth front pair is checked. The movingP boxes are left
                ' untouched, so a player moved by an earlier draw keeps movingP checked while
                ' PlayerTimActv ends unchecked.
                If (CollageSelector = 45) Or (CollageSelector = 46) Then
                    Try
                        FrontSelect5.CheckState = CheckState.Checked
                        FrontPicTimAct5.CheckState = CheckState.Checked

                        playerbounce1.CheckState = CheckState.Unchecked
                        playerbounce2.CheckState = CheckState.Unchecked
                        playerbounce3.CheckState = CheckState.Unchecked
                        playerbounce4.CheckState = CheckState.Unchecked
                        playerbounce5.CheckState = CheckState.Unchecked
                        playerbounce6.CheckState = CheckState.Unchecked
                        playerbounce7.CheckState = CheckState.Unchecked
                        playerbounce8.CheckState = CheckState.Unchecked
                        PlayerTimActv.CheckState = CheckState.Unchecked
                    Catch

                    End Try
                    ' The resize runs after End Try, so all four boxes become 320 by 240 pixels
                    ' even when the unchecking above failed. Visible is not changed, so a hidden
                    ' box is resized but stays hidden.
                    DjPicbox5.Size = New System.Drawing.Size(320, 240)
                    DjPicbox6.Size = New System.Drawing.Size(320, 240)
                    DjPicbox7.Size = New System.Drawing.Size(320, 240)
                    DjPicbox8.Size = New System.Drawing.Size(320, 240)
                End If
                ' This branch has no inner Try, so an exception is caught only by the outer Catch.
                ' That ends the call, but since no other branch can match this value, nothing else
                ' is lost.
                If (CollageSelector = 47) Or (CollageSelector = 48) Then
                    FrontSelect1.CheckState = CheckState.Checked
                    FrontPicTimAct1.CheckState = CheckState.Checked
                End If
                ' Checks the sixth front pair. The 71/72 branch checks the same pair and also
                ' shows DjPicbox1.
                If (CollageSelector = 49) Or (CollageSelector = 50) Then
                    Try
                        FrontSelect6.CheckState = CheckState.Checked
                        FrontPicTimAct6.CheckState = CheckState.Checked
                    Catch
                    End Try

                End If
                ' Checks the seventh front pair with no picture-box change. The 73/74 branch has
                ' exactly the same effect, so this outcome has about a 4 in 94 chance.
                If (CollageSelector = 51) Or (CollageSelector = 52) Then
                    Try
                        FrontSelect7.CheckState = CheckState.Checked
                        FrontPicTimAct7.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Shows DjPicbox1 and checks the eighth front pair. The 83/84 branch checks the
                ' same pair but shows DjPicbox7 instead.
                If (CollageSelector = 53) Or (CollageSelector = 54) Then
                    Try
                        DjPicbox1.Visible = True
                        FrontSelect8.CheckState = CheckState.Checked
                        FrontPicTimAct8.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Checks only the second front pair, with no visibility change. This is the bare
                ' form of what the 4/5, 12/13 and 63/64 branches do along with other changes.
                If (CollageSelector = 55) Or (CollageSelector = 56) Then
                    Try
                        FrontSelect2.CheckState = CheckState.Checked
                        FrontPicTimAct2.CheckState = CheckState.Checked
                    Catch
                    End Try

                End If
                ' Shows DjPicbox3 inside the Try, then checks the third front pair. A failure on
                ' the picture box skips both checkbox assignments.
                If (CollageSelector = 57) Or (CollageSelector = 58) Then

                    Try
                        DjPicbox3.Visible = True
                        FrontSelect3.CheckState = CheckState.Checked
                        FrontPicTimAct3.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Shows DjPicbox3 before the Try, so it is shown even if the first front pair
                ' cannot be checked. This differs from the 57/58 branch, where the same kind of
                ' failure would also skip the front pair.
                If (CollageSelector = 59) Or (CollageSelector = 60) Then

                    DjPicbox3.Visible = True
                    Try
                        FrontSelect1.CheckState = CheckState.Checked
                        FrontPicTimAct1.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Stops motion instead of starting it: for each player above 5 it unchecks movingP
                ' and the shared PlayerTimActv. Players at 5 or below are neither unchecked nor
                ' collapsed, so a movingP box left checked on such a player stays checked. If all
                ' eight are at 5 or below, the branch changes nothing.
                If (CollageSelector = 61) Or (CollageSelector = 62) Then

                    Try
                        ' Example: with ProgressBar1 at 12 and ProgressBar2 at 0, movingP1 is
                        ' cleared and PlayerTimActv is unchecked, while movingP2 keeps its earlier
                        ' state.
                        If ProgressBar1.Value > 5 Then
                            movingP1.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If
                        If ProgressBar2.Value > 5 Then
                            movingP2.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If
                        If ProgressBar3.Value > 5 Then
                            movingP3.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If
                        If ProgressBar4.Value > 5 Then
                            movingP4.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If
                        If ProgressBar5.Value > 5 Then
                            movingP5.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If
                        If ProgressBar6.Value > 5 Then
                            movingP6.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If
                        If ProgressBar7.Value > 5 Then
                            movingP7.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If
                        If ProgressBar8.Value > 5 Then
                            movingP8.CheckState = CheckState.Unchecked
                            PlayerTimActv.CheckState = CheckState.Unchecked
                        End If

                    Catch
                    End Try
                End If
                ' Checks the second front pair and shows DjPicbox1. ExternalSelecAll1 and
                ' ExternalSelecAll2 are checked only while Screener is visible; when it is not,
                ' they keep their earlier state rather than being unchecked.
                If (CollageSelector = 63) Or (CollageSelector = 64) Then
                    Try
                        FrontSelect2.CheckState = CheckState.Checked
                        FrontPicTimAct2.CheckState = CheckState.Checked
                        If Screener.Visible = True Then
                            ExternalSelecAll1.CheckState = CheckState.Checked
                            ExternalSelecAll2.CheckState = CheckState.Checked
                        End If
                        DjPicbox1.Visible = True
                    Catch
                    End Try
                End If
                ' Combines the third front pair with the moving effect. Unlike the 18/19 and 23/24
                ' branches it has no Else, so players at 5 or below are left as they are, not
                ' collapsed.
                If (CollageSelector = 65) Or (CollageSelector = 66) Then
                    Try
                        FrontSelect3.CheckState = CheckState.Checked
                        FrontPicTimAct3.CheckState = CheckState.Checked
                        ' The front pair is checked before any ProgressBar is read, so it stays
                        ' checked even if a later per-player step throws.
                        If ProgressBar1.Value > 5 Then
                            movingP1.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                        If ProgressBar2.Value > 5 Then
                            movingP2.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                        If ProgressBar3.Value > 5 Then
                            movingP3.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                        If ProgressBar4.Value > 5 Then
                            movingP4.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                        If ProgressBar5.Value > 5 Then
                            movingP5.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                        If ProgressBar6.Value > 5 Then
                            movingP6.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                        If ProgressBar7.Value > 5 Then
                            movingP7.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                        If ProgressBar8.Value > 5 Then
                            movingP8.CheckState = CheckState.Checked
                            PlayerTimActv.CheckState = CheckState.Checked
                        End If
                    Catch
                    End Try
                End If
                ' Checks only the fourth front pair, the bare form of what the 27/28 branch does
                ' together with showing DjPicbox8.
                If (CollageSelector = 67) Or (CollageSelector = 68) Then
                    Try
                        FrontSelect4.CheckState = CheckState.Checked
                        FrontPicTimAct4.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Shows DjPicbox5 and checks the fifth front pair, the pair that the 6/7, 45/46
                ' and 93/94 branches also check.
                If (CollageSelector = 69) Or (CollageSelector = 70) Then

                    Try
                        DjPicbox5.Visible = True
                        FrontSelect5.CheckState = CheckState.Checked
                        FrontPicTimAct5.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Shows DjPicbox1 before checking the sixth front pair, inside the same Try, so a
                ' failure on the picture box skips the pair.
                If (CollageSelector = 71) Or (CollageSelector = 72) Then
                    Try
                        DjPicbox1.Visible = True
                        FrontSelect6.CheckState = CheckState.Checked
                        FrontPicTimAct6.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Has the same effect as the 51/52 branch.
                If (CollageSelector = 73) Or (CollageSelector = 74) Then
                    Try
                        FrontSelect7.CheckState = CheckState.Checked
                        FrontPicTimAct7.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Has the same effect as the lone 20 branch; together they give a bare DjPicbox2
                ' reveal about a 3 in 94 chance.
                If (CollageSelector = 75) Or (CollageSelector = 76) Then

                    Try
                        DjPicbox2.Visible = True
                    Catch
                    End Try
                End If
                ' Only makes DjPicbox6 visible. The 21/22 and 6/7 branches show it too, with
                ' further changes.
                If (CollageSelector = 77) Or (CollageSelector = 78) Then
                    Try
                        DjPicbox6.Visible = True
                    Catch
                    End Try
                End If
                ' Hides a large set of menu, view and icon controls in one go, and no branch in
                ' this method makes any of them visible again. The assignments run in order, so if
                ' one throws, the controls after it in the list stay visible.
                If (CollageSelector = 79) Or (CollageSelector = 80) Then
                    Try
                        PicContrlsIcon.Visible = False
                        ViewAllFrontPictures.Visible = False
                        PicWebPanel.Visible = False
                        Functions.Visible = False
                        tracksInf.Visible = False
                        OpenMixingIcon.Visible = False
                        SongFunctionAccessMnu.Visible = False
                        AccessLocationSrc.Visible = False
                        LoadAllWebPages.Visible = False
                        ViewPlayNamesPnl.Visible = False
                        MovingIcons.Visible = False
                        PlayNamePanelAccess.Visible = False
                        StopIconMoving.Visible = False
                        CloseCollageM.Visible = False
                        IconProfSelect.Visible = False
                        IconSimpSelect.Visible = False
                        cmChangeSz.Visible = False
                        cmChangeSz2.Visible = False
                        oneplayerview.Visible = False
                        twoplayerview.Visible = False
                        eightplayerview.Visible = False
                        playbview1.Visible = False
                        playbview2.Visible = False
                        playbview3.Visible = False
                        playbview4.Visible = False
                        playbview5.Visible = False
                        playbview6.Visible = False
                        playbview7.Visible = False
                        playbview8.Visible = False
                        PicturesMainSel.Visible = False
                        ConfigMainSel.Visible = False
                        PlayersMainSel.Visible = False
                        MiscMainSel.Visible = False
                        HelpMainSel.Visible = False

                    Catch
                    End Try
                End If
                ' Has the same effect as the 16/17 branch and only shows DjPicbox3.
                If (CollageSelector = 81) Or (CollageSelector = 82) Then
                    Try
                        DjPicbox3.Visible = True
                    Catch
                    End Try
                End If
                ' Shows DjPicbox7 and checks the eighth front pair. Of the branches, only this one
                ' and 53/54 touch that pair.
                If (CollageSelector = 83) Or (CollageSelector = 84) Then
                    Try
                        DjPicbox7.Visible = True
                        FrontSelect8.CheckState = CheckState.Checked
                        FrontPicTimAct8.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Hides the InfoBox of each player whose ProgressBar is above 3, a lower threshold
                ' than the 5 used by the player branches: a value of 4 or 5 hides the info box
                ' here but counts as too low there. There is no inner Try, so an exception goes to
                ' the outer Catch, and the InfoBoxes already hidden stay hidden.
                If (CollageSelector = 85) Or (CollageSelector = 86) Then
                    ' Example: ProgressBar1 at 4 hides InfoBox1; at 3 the box keeps its current
                    ' visibility. No branch ever shows an InfoBox.
                    If ProgressBar1.Value > 3 Then
                        InfoBox1.Visible = False
                    End If
                    If ProgressBar2.Value > 3 Then
                        InfoBox2.Visible = False
                    End If
                    If ProgressBar3.Value > 3 Then
                        InfoBox3.Visible = False
                    End If
                    If ProgressBar4.Value > 3 Then
                        InfoBox4.Visible = False
                    End If
                    If ProgressBar5.Value > 3 Then
                        InfoBox5.Visible = False
                    End If
                    If ProgressBar6.Value > 3 Then
                        InfoBox6.Visible = False
                    End If
                    If ProgressBar7.Value > 3 Then
                        InfoBox7.Visible = False
                    End If
                    If ProgressBar8.Value > 3 Then
                        InfoBox8.Visible = False
                    End If

                End If
                ' Hides all eight DjPicbox controls at once. Only the 93/94 branch restores all of
                ' them in a single call.
                If (CollageSelector = 87) Or (CollageSelector = 88) Then
                    Try
                        DjPicbox1.Visible = False
                        DjPicbox2.Visible = False
                        DjPicbox3.Visible = False
                        DjPicbox4.Visible = False
                        DjPicbox5.Visible = False
                        DjPicbox6.Visible = False
                        DjPicbox7.Visible = False
                        DjPicbox8.Visible = False
                    Catch
                    End Try
                End If
                ' Shows DjPicbox4 and checks the first front pair, the same pair as the 10/11,
                ' 47/48 and 59/60 branches.
                If (CollageSelector = 89) Or (CollageSelector = 90) Then
                    Try
                        DjPicbox4.Visible = True
                        FrontSelect1.CheckState = CheckState.Checked
                        FrontPicTimAct1.CheckState = CheckState.Checked
                    Catch
                    End Try
                End If
                ' Shows DjPicbox5 and checks the third front pair. Together with 14/15, 57/58 and
                ' 65/66, that pair is checked by four different branches.
                If (CollageSelector = 91) Or (CollageSelector = 92) Then

                    Try
                        DjPicbox5.Visible = True
                        FrontSelect3.CheckState = CheckState.Checked
                        FrontPicTimAct3.CheckState = CheckState.Checked
                    Catch
                    End Try

                End If
                ' The reverse of the 87/88 branch: checks the fifth front pair and then shows all
                ' eight DjPicbox controls. It is the only branch that shows every picture box in
                ' one call, and the highest value Int can produce, 94, lands here.
                If (CollageSelector = 93) Or (CollageSelector = 94) Then
                    Try
                        FrontSelect5.CheckState = CheckState.Checked
                        FrontPicTimAct5.CheckState = CheckState.Checked
                        ' The picture boxes are shown after the front pair is checked. If either
                        ' checkbox assignment throws, none of the eight boxes is shown on this
                        ' call.
                        DjPicbox1.Visible = True
                        DjPicbox2.Visible = True
                        DjPicbox3.Visible = True
                        DjPicbox4.Visible = True
                        DjPicbox5.Visible = True
                        DjPicbox6.Visible = True
                        DjPicbox7.Visible = True
                        DjPicbox8.Visible = True
                    Catch
                    End Try

                End If


            End If
        Catch
        End Try
    End Sub
End Class

' Responds to the fade-out check box by saving or restoring the state of sixteen picture windows
' and sixteen caption windows, with text-mode comparison for string equality tests in this file.
' When the box becomes Checked, the handler clears LineEffects and copies each shown picture
' window's size and each shown caption's inner text into numbered My.Settings slots, saving after
' each one. In any other state it returns all thirty-two windows to full opacity, copies stored
' sizes back onto the shown picture windows, cycles each shown window through Minimized to Normal,
' and forces the box to Unchecked. The two branches share the CreateP slots by number, so the size
' picture 7 writes when the box is checked is the one read back when it is cleared.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

#Region "Special Effects"
    ''' <summary>
    ''' Turning the fade-out on records the size of each shown picture window and the caption text
    ''' of each shown caption window. Turning it off resets opacity, puts stored sizes back on shown
    ''' picture windows and restores each shown window.
    ''' </summary>
    Private Sub FadeOutEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FadeOutEffect.CheckedChanged
        ' An exception ends the handler at the step where it occurs, and no message is shown.
        ' Opacity, size and settings changes made before that step stay in effect.
        Try
            ' This runs before the branch, so an empty ScenTxtChng2 gets "5" both when the effect
            ' is turned on and when it is turned off.
            If ScenTxtChng2.Text = "" Then
                ' Under Option Compare Text this test ignores case. Any text of length one or
                ' more, including one made only of spaces, is left as it is.
                ScenTxtChng2.Text = "5"
            End If

            ' Only a fully Checked state stores values. Unchecked and Indeterminate both take the
            ' restore branch.
            If FadeOutEffect.CheckState = CheckState.Checked Then
                ' Turning the fade-out on always clears LineEffects. Turning it off leaves
                ' LineEffects as it is.
                LineEffects.CheckState = CheckState.Unchecked

                ' Visible is read when the box changes. A hidden picture window is skipped, and
                ' its CreateP slot keeps whatever an earlier pass saved there.
                If CreatePic1.Visible = True Then
                    ' Save runs after each stored value rather than once at the end. If a later
                    ' step throws, the values written before it are already persisted.
                    My.Settings.CreateP1 = CreatePic1.Size
                    ' With every picture and caption window shown, one Checked pass makes 32 Save
                    ' calls, one for each stored slot.
                    My.Settings.Save()
                End If

                ' Each block stands alone. With only windows 2 and 5 shown, only CreateP2 and
                ' CreateP5 change, and the other fourteen picture slots keep their old values.
                If CreatePic2.Visible = True Then
                    My.Settings.CreateP2 = CreatePic2.Size
                    My.Settings.Save()
                End If

                ' Size on a form is its outer size, borders included. The restore below writes it
                ' back through the same property, so a stored value and a restored value measure
                ' the same thing.
                If CreatePic3.Visible = True Then
                    My.Settings.CreateP3 = CreatePic3.Size
                    My.Settings.Save()
                End If

                If CreatePic4.Visible = True Then
                    My.Settings.CreateP4 = CreatePic4.Size
                    My.Settings.Save()
                End If

                If CreatePic5.Visible = True Then
                    My.Settings.CreateP5 = CreatePic5.Size
                    My.Settings.Save()
                End If

                If CreatePic6.Visible = True Then
                    My.Settings.CreateP6 = CreatePic6.Size
                    My.Settings.Save()
                End If

                If CreatePic7.Visible = True Then
                    My.Settings.CreateP7 = CreatePic7.Size
                    My.Settings.Save()
                End If

                If CreatePic8.Visible = True Then
                    My.Settings.CreateP8 = CreatePic8.Size
                    My.Settings.Save()
                End If

                If CreatePic9.Visible = True Then
                    My.Settings.CreateP9 = CreatePic9.Size
                    My.Settings.Save()
                End If

                ' PLAYLISTCOLOR takes the tenth place in the picture sequence and writes
                ' CreateP10. The off branch reads that same slot back onto PLAYLISTCOLOR, so both
                ' branches must keep this pairing.
                If PLAYLISTCOLOR.Visible = True Then
                    My.Settings.CreateP10 = PLAYLISTCOLOR.Size
                    My.Settings.Save()
                End If

                ' Numbering resumes at 11 after the PLAYLISTCOLOR slot. Each window N writes
                ' CreatePN, and the restore reads the same N, so renumbering a block here needs
                ' the matching change further down.
                If CreatePic11.Visible = True Then
                    My.Settings.CreateP11 = CreatePic11.Size
                    My.Settings.Save()
                End If

                If CreatePic12.Visible = True Then
                    My.Settings.CreateP12 = CreatePic12.Size
                    My.Settings.Save()
                End If

                ' No two windows write the same slot, so no stored size is overwritten by another
                ' window within one pass.
                If CreatePic13.Visible = True Then
                    My.Settings.CreateP13 = CreatePic13.Size
                    My.Settings.Save()
                End If

                If CreatePic14.Visible = True Then
                    My.Settings.CreateP14 = CreatePic14.Size
                    My.Settings.Save()
                End If

                If CreatePic15.Visible = True Then
                    My.Settings.CreateP15 = CreatePic15.Size
                    My.Settings.Save()
                End If

                ' CreatePic16 is the last size stored. The caption blocks after it run only if no
                ' earlier step in this branch threw.
                If CreatePic16.Visible = True Then
                    My.Settings.CreateP16 = CreatePic16.Size
                    My.Settings.Save()
                End If

                ' Caption windows store their text, not their size, read from their Text1 control.
                ' The off branch never reads CreateT1 to CreateT16 back.
                If CreateText1.Visible = True Then
                    ' The stored value comes from the Text1 control inside the caption window, so
                    ' the form's own Text property plays no part in it.
                    My.Settings.CreateT1 = CreateText1.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText2.Visible = True Then
                    My.Settings.CreateT2 = CreateText2.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText3.Visible = True Then
                    My.Settings.CreateT3 = CreateText3.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText4.Visible = True Then
                    My.Settings.CreateT4 = CreateText4.Text1.Text
                    My.Settings.Save()
                End If

                ' A shown caption writes its text on every Checked pass, so checking the box a
                ' second time replaces the slot with the latest text.
                If CreateText5.Visible = True Then
                    My.Settings.CreateT5 = CreateText5.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText6.Visible = True Then
                    My.Settings.CreateT6 = CreateText6.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText7.Visible = True Then
                    My.Settings.CreateT7 = CreateText7.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText8.Visible = True Then
                    My.Settings.CreateT8 = CreateText8.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText9.Visible = True Then
                    My.Settings.CreateT9 = CreateText9.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText10.Visible = True Then
                    My.Settings.CreateT10 = CreateText10.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText11.Visible = True Then
                    My.Settings.CreateT11 = CreateText11.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText12.Visible = True Then
                    My.Settings.CreateT12 = CreateText12.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText13.Visible = True Then
                    My.Settings.CreateT13 = CreateText13.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText14.Visible = True Then
                    My.Settings.CreateT14 = CreateText14.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText15.Visible = True Then
                    My.Settings.CreateT15 = CreateText15.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText16.Visible = True Then
                    ' The Checked branch ends after this block without touching opacity, size or
                    ' window state, so on that path the handler only records values.
                    My.Settings.CreateT16 = CreateText16.Text1.Text
                    My.Settings.Save()
                End If

            Else

                ' On a Windows Forms window Opacity runs from 0.0 to 1.0, and larger values are
                ' held at 1.0, so 100 gives full opacity. Every window is reset here, shown or
                ' hidden, unlike the size restore below.
                CreatePic1.Opacity = 100
                ' Opacity takes a Double, so the integer 100 is widened to 100.0 before the form
                ' holds it at 1.0. A literal 1 would give the same full opacity.
                CreatePic2.Opacity = 100
                CreatePic3.Opacity = 100
                CreatePic4.Opacity = 100
                CreatePic5.Opacity = 100
                CreatePic6.Opacity = 100
                CreatePic7.Opacity = 100
                CreatePic8.Opacity = 100
                CreatePic9.Opacity = 100
                ' PLAYLISTCOLOR keeps its tenth picture place in the opacity reset as well.
                PLAYLISTCOLOR.Opacity = 100
                CreatePic11.Opacity = 100
                CreatePic12.Opacity = 100
                CreatePic13.Opacity = 100
                CreatePic14.Opacity = 100
                CreatePic15.Opacity = 100
                CreatePic16.Opacity = 100
                ' Caption windows are brought to full opacity too, although this branch restores
                ' neither their size nor their text.
                CreateText1.Opacity = 100
                CreateText2.Opacity = 100
                CreateText3.Opacity = 100
                CreateText4.Opacity = 100
                CreateText5.Opacity = 100
                CreateText6.Opacity = 100
                CreateText7.Opacity = 100
                CreateText8.Opacity = 100
                CreateText9.Opacity = 100
                CreateText10.Opacity = 100
                CreateText11.Opacity = 100
                CreateText12.Opacity = 100
                CreateText13.Opacity = 100
                CreateText14.Opacity = 100
                CreateText15.Opacity = 100
                ' After this line all thirty-two windows are at full opacity, so a window hidden
                ' now is at full opacity when it is shown later.
                CreateText16.Opacity = 100

                ' Sizes come back only for windows shown at this moment. A window that was hidden
                ' when the effect was turned on gets whatever was last stored in its slot, or the
                ' settings default if nothing was ever saved. Hidden windows keep their current
                ' size.
                If CreatePic1.Visible = True Then
                    ' Size on a form is held within its MinimumSize and MaximumSize, so a stored
                    ' size outside those limits lands at the nearest limit rather than at the
                    ' exact stored value.
                    CreatePic1.Size = My.Settings.CreateP1
                End If

                If CreatePic2.Visible = True Then
                    ' For example, if CreatePic2 was 640 by 480 when the box was checked and has
                    ' been dragged to 900 by 700 since, this line puts it back to 640 by 480.
                    CreatePic2.Size = My.Settings.CreateP2
                End If

                ' Hidden windows are skipped one at a time. With CreatePic3 hidden and CreatePic4
                ' shown, only CreatePic4 changes size.
                If CreatePic3.Visible = True Then
                    CreatePic3.Size = My.Settings.CreateP3
                End If

                If CreatePic4.Visible = True Then
                    CreatePic4.Size = My.Settings.CreateP4
                End If

                If CreatePic5.Visible = True Then
                    CreatePic5.Size = My.Settings.CreateP5
                End If

                If CreatePic6.Visible = True Then
                    CreatePic6.Size = My.Settings.CreateP6
                End If

                If CreatePic7.Visible = True Then
                    CreatePic7.Size = My.Settings.CreateP7
                End If

                If CreatePic8.Visible = True Then
                    CreatePic8.Size = My.Settings.CreateP8
                End If

                If CreatePic9.Visible = True Then
                    CreatePic9.Size = My.Settings.CreateP9
                End If

                If PLAYLISTCOLOR.Visible = True Then
                    ' PLAYLISTCOLOR reads CreateP10, the slot its own Checked block wrote.
                    PLAYLISTCOLOR.Size = My.Settings.CreateP10
                End If

                If CreatePic11.Visible = True Then
                    CreatePic11.Size = My.Settings.CreateP11
                End If

                If CreatePic12.Visible = True Then
                    CreatePic12.Size = My.Settings.CreateP12
                End If

                If CreatePic13.Visible = True Then
                    CreatePic13.Size = My.Settings.CreateP13
                End If

                If CreatePic14.Visible = True Then
                    CreatePic14.Size = My.Settings.CreateP14
                End If

                If CreatePic15.Visible = True Then
                    CreatePic15.Size = My.Settings.CreateP15
                End If

                If CreatePic16.Visible = True Then
                    ' Every size is applied before any window state changes, so the cycle below
                    ' works on windows that are already at their stored sizes.
                    CreatePic16.Size = My.Settings.CreateP16
                End If

                ' Minimizing and then setting Normal makes each shown window go through a full
                ' restore. This runs from 16 down to 1, picture before caption at each number, so
                ' picture 1 and caption 1 are restored last. At number 10 the pair is
                ' PLAYLISTCOLOR and CreateText10.
                If CreatePic16.Visible = True Then
                    ' Normal is the last state assigned, so a shown window that was Maximized
                    ' before this point also ends in Normal.
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic16.WindowState = FormWindowState.Normal
                End If

                ' Caption windows go through the same cycle, interleaved with the pictures, even
                ' though their sizes were not set above.
                If CreateText16.Visible = True Then
                    CreateText16.WindowState = FormWindowState.Minimized
                    CreateText16.WindowState = FormWindowState.Normal
                End If


                If CreatePic15.Visible = True Then
                    CreatePic15.WindowState = FormWindowState.Minimized
                    CreatePic15.WindowState = FormWindowState.Normal
                End If

                If CreateText15.Visible = True Then
                    CreateText15.WindowState = FormWindowState.Minimized
                    CreateText15.WindowState = FormWindowState.Normal
                End If


                If CreatePic14.Visible = True Then
                    CreatePic14.WindowState = FormWindowState.Minimized
                    CreatePic14.WindowState = FormWindowState.Normal
                End If

                If CreateText14.Visible = True Then
                    CreateText14.WindowState = FormWindowState.Minimized
                    CreateText14.WindowState = FormWindowState.Normal
                End If


                If CreatePic13.Visible = True Then
                    CreatePic13.WindowState = FormWindowState.Minimized
                    CreatePic13.WindowState = FormWindowState.Normal
                End If

                If CreateText13.Visible = True Then
                    CreateText13.WindowState = FormWindowState.Minimized
                    CreateText13.WindowState = FormWindowState.Normal
                End If

                If CreatePic12.Visible = True Then
                    CreatePic12.WindowState = FormWindowState.Minimized
                    CreatePic12.WindowState = FormWindowState.Normal
                End If

                If CreateText12.Visible = True Then
                    CreateText12.WindowState = FormWindowState.Minimized
                    CreateText12.WindowState = FormWindowState.Normal
                End If

                If CreatePic11.Visible = True Then
                    CreatePic11.WindowState = FormWindowState.Minimized
                    CreatePic11.WindowState = FormWindowState.Normal
                End If

                If CreateText11.Visible = True Then
                    CreateText11.WindowState = FormWindowState.Minimized
                    CreateText11.WindowState = FormWindowState.Normal
                End If

                ' The pair at number 10 keeps the picture-then-caption order used at every other
                ' number.
                If PLAYLISTCOLOR.Visible = True Then
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                End If

                If CreateText10.Visible = True Then
                    CreateText10.WindowState = FormWindowState.Minimized
                    CreateText10.WindowState = FormWindowState.Normal
                End If

                If CreatePic9.Visible = True Then
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Normal
                End If

                If CreateText9.Visible = True Then
                    CreateText9.WindowState = FormWindowState.Minimized
                    CreateText9.WindowState = FormWindowState.Normal
                End If

                If CreatePic8.Visible = True Then
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Normal
                End If

                If CreateText8.Visible = True Then
                    CreateText8.WindowState = FormWindowState.Minimized
                    CreateText8.WindowState = FormWindowState.Normal
                End If

                If CreatePic7.Visible = True Then
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Normal
                End If

                If CreateText7.Visible = True Then
                    CreateText7.WindowState = FormWindowState.Minimized
                    CreateText7.WindowState = FormWindowState.Normal
                End If

                If CreatePic6.Visible = True Then
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Normal
                End If

                If CreateText6.Visible = True Then
                    CreateText6.WindowState = FormWindowState.Minimized
                    CreateText6.WindowState = FormWindowState.Normal
                End If

                If CreatePic5.Visible = True Then
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Normal
                End If

                If CreateText5.Visible = True Then
                    CreateText5.WindowState = FormWindowState.Minimized
                    CreateText5.WindowState = FormWindowState.Normal
                End If

                If CreatePic4.Visible = True Then
                    CreatePic4.WindowState = FormWindowState.Minimized
                    CreatePic4.WindowState = FormWindowState.Normal
                End If

                If CreateText4.Visible = True Then
                    CreateText4.WindowState = FormWindowState.Minimized
                    CreateText4.WindowState = FormWindowState.Normal
                End If

                If CreatePic3.Visible = True Then
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.WindowState = FormWindowState.Normal
                End If

                If CreateText3.Visible = True Then
                    CreateText3.WindowState = FormWindowState.Minimized
                    CreateText3.WindowState = FormWindowState.Normal
                End If

                If CreatePic2.Visible = True Then
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Normal
                End If

                If CreateText2.Visible = True Then
                    CreateText2.WindowState = FormWindowState.Minimized
                    CreateText2.WindowState = FormWindowState.Normal
                End If

                ' CreatePic1 and CreateText1 come last, so if a step for a higher number throws,
                ' the lowest-numbered windows are the ones left without the cycle.
                If CreatePic1.Visible = True Then
                    CreatePic1.WindowState = FormWindowState.Minimized
                    CreatePic1.WindowState = FormWindowState.Normal
                End If

                ' This is the last window cycle. The check box is forced to Unchecked only after
                ' every shown window has gone through it.
                If CreateText1.Visible = True Then
                    CreateText1.WindowState = FormWindowState.Minimized
                    CreateText1.WindowState = FormWindowState.Normal
                End If

                ' The else branch also runs when the state is Indeterminate, and this line forces
                ' it to Unchecked. Indeterminate still counts as Checked, so this change raises
                ' CheckedChanged again, and that second pass runs the else branch once more. When
                ' the box is already Unchecked, assigning the same state raises no event.
                FadeOutEffect.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class

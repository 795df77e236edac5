' Keeps two sets of floating child forms (CreatePic1 to CreatePic9, PLAYLISTCOLOR in slot 10,
' CreatePic11 to CreatePic16, and CreateText1 to CreateText16) in step with the LineEffects
' checkbox. Checking the box unchecks FadeOutEffect and snapshots each visible picture form's size
' into My.Settings.CreateP1 to CreateP16 and each visible text form's Text1 text into CreateT1 to
' CreateT16. Unchecking it makes all 32 forms fully opaque, puts the saved sizes back on the
' visible picture forms, cycles every visible form through Minimized and Normal, and ends with the
' box unchecked. The unchecked path reads the CreateP values written by the checked path, so sizes
' return correctly only when a check came first while that form was visible. Any exception ends
' the handler silently at the step that failed.
Option Compare Text

Imports System.Resources

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of LineEffects, including changes this handler makes to it. The branch
    ''' depends on CheckState, not Checked.
    ''' </summary>
    Private Sub LineEffects_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineEffects.CheckedChanged

        ' The empty Catch means a failure in any step skips every later step with no message. For
        ' example, if the Save for slot 4 throws, slots 5 to 16 and all text slots are not saved,
        ' but slots 1 to 3 stay persisted because each slot calls Save on its own.
        Try

            ' ScenTxtChng2 is filled with "5" whenever it is empty, on both check and uncheck,
            ' before either branch runs. Under Option Compare Text the comparison is
            ' case-insensitive, which makes no difference against the empty string.
            If ScenTxtChng2.Text = "" Then ScenTxtChng2.Text = "5"

            ' Only Checked takes this branch. Indeterminate goes to the Else branch along with
            ' Unchecked, even though Checked is True in that state.
            If LineEffects.CheckState = CheckState.Checked Then
                ' Setting FadeOutEffect to Unchecked keeps the two effects from both being on
                ' after LineEffects is checked. If FadeOutEffect's state actually changes, that
                ' control raises its own change events before the sizes below are saved.
                FadeOutEffect.CheckState = CheckState.Unchecked

                If CreatePic1.Visible Then
                    ' The size is recorded at the moment the box is checked, so later resizing
                    ' while the effect is on does not touch the stored value. A hidden form is
                    ' skipped and its setting keeps whatever it held before.
                    My.Settings.CreateP1 = CreatePic1.Size
                    ' Save is called inside each visible slot rather than once at the end. With
                    ' all 32 forms visible, settings are written 32 times, but every completed
                    ' slot survives a later failure.
                    My.Settings.Save()
                End If

                If CreatePic2.Visible Then
                    My.Settings.CreateP2 = CreatePic2.Size
                    My.Settings.Save()
                End If

                If CreatePic3.Visible Then
                    My.Settings.CreateP3 = CreatePic3.Size
                    My.Settings.Save()
                End If

                If CreatePic4.Visible Then
                    My.Settings.CreateP4 = CreatePic4.Size
                    My.Settings.Save()
                End If

                If CreatePic5.Visible Then
                    My.Settings.CreateP5 = CreatePic5.Size
                    My.Settings.Save()
                End If

                If CreatePic6.Visible Then
                    My.Settings.CreateP6 = CreatePic6.Size
                    My.Settings.Save()
                End If

                If CreatePic7.Visible Then
                    My.Settings.CreateP7 = CreatePic7.Size
                    My.Settings.Save()
                End If

                If CreatePic8.Visible Then
                    My.Settings.CreateP8 = CreatePic8.Size
                    My.Settings.Save()
                End If

                If CreatePic9.Visible Then
                    My.Settings.CreateP9 = CreatePic9.Size
                    My.Settings.Save()
                End If

                ' Slot 10 of the picture set is PLAYLISTCOLOR, not a CreatePic10. Its size goes
                ' into CreateP10, and the restore in the Else branch reads CreateP10 back into the
                ' same form, so the two must stay paired.
                If PLAYLISTCOLOR.Visible Then
                    My.Settings.CreateP10 = PLAYLISTCOLOR.Size
                    My.Settings.Save()
                End If

                If CreatePic11.Visible Then
                    My.Settings.CreateP11 = CreatePic11.Size
                    My.Settings.Save()
                End If

                If CreatePic12.Visible Then
                    My.Settings.CreateP12 = CreatePic12.Size
                    My.Settings.Save()
                End If

                If CreatePic13.Visible Then
                    My.Settings.CreateP13 = CreatePic13.Size
                    My.Settings.Save()
                End If

                If CreatePic14.Visible Then
                    My.Settings.CreateP14 = CreatePic14.Size
                    My.Settings.Save()
                End If

                If CreatePic15.Visible Then
                    My.Settings.CreateP15 = CreatePic15.Size
                    My.Settings.Save()
                End If

                If CreatePic16.Visible Then
                    My.Settings.CreateP16 = CreatePic16.Size
                    My.Settings.Save()
                End If

                ' Text forms store the Text of their inner Text1 control, not their size. Nothing
                ' in this handler restores CreateT values or resizes text forms, so only picture
                ' sizes round-trip through this checkbox.
                If CreateText1.Visible Then
                    My.Settings.CreateT1 = CreateText1.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText2.Visible Then
                    My.Settings.CreateT2 = CreateText2.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText3.Visible Then
                    My.Settings.CreateT3 = CreateText3.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText4.Visible Then
                    My.Settings.CreateT4 = CreateText4.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText5.Visible Then
                    My.Settings.CreateT5 = CreateText5.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText6.Visible Then
                    My.Settings.CreateT6 = CreateText6.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText7.Visible Then
                    My.Settings.CreateT7 = CreateText7.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText8.Visible Then
                    My.Settings.CreateT8 = CreateText8.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText9.Visible Then
                    My.Settings.CreateT9 = CreateText9.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText10.Visible Then
                    My.Settings.CreateT10 = CreateText10.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText11.Visible Then
                    My.Settings.CreateT11 = CreateText11.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText12.Visible Then
                    My.Settings.CreateT12 = CreateText12.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText13.Visible Then
                    My.Settings.CreateT13 = CreateText13.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText14.Visible Then
                    My.Settings.CreateT14 = CreateText14.Text1.Text
                    My.Settings.Save()
                End If

                If CreateText15.Visible Then
                    My.Settings.CreateT15 = CreateText15.Text1.Text
                    My.Settings.Save()
                End If

                ' The 16 text slots follow the same visible-only rule as the picture slots. An
                ' empty Text1 is stored as an empty string, overwriting any earlier value.
                If CreateText16.Visible Then
                    My.Settings.CreateT16 = CreateText16.Text1.Text
                    My.Settings.Save()
                End If

            Else

                ' Opacity is reset on every form whether visible or not, unlike the size restore
                ' below. Form.Opacity is a fraction from 0 to 1, and WinForms clamps the 100
                ' assigned here to 1.0, which is fully opaque.
                CreatePic1.Opacity = 100
                CreatePic2.Opacity = 100
                CreatePic3.Opacity = 100
                CreatePic4.Opacity = 100
                CreatePic5.Opacity = 100
                CreatePic6.Opacity = 100
                CreatePic7.Opacity = 100
                CreatePic8.Opacity = 100
                CreatePic9.Opacity = 100
                ' PLAYLISTCOLOR again stands in for slot 10 of the picture set.
                PLAYLISTCOLOR.Opacity = 100
                CreatePic11.Opacity = 100
                CreatePic12.Opacity = 100
                CreatePic13.Opacity = 100
                CreatePic14.Opacity = 100
                CreatePic15.Opacity = 100
                CreatePic16.Opacity = 100
                ' The text forms get the same full-opacity reset as the picture forms, so no form
                ' is left partly faded after the effect is turned off.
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
                CreateText16.Opacity = 100

                ' A visible picture form gets back the size saved when the box was last checked.
                ' For example, if CreatePic3 was 400x300 at check time and was resized to 120x90
                ' while the effect ran, it returns to 400x300 here. Hidden forms keep their
                ' current size.
                If CreatePic1.Visible Then
                    ' If CreatePic1 was hidden at check time but is visible now, the value applied
                    ' is whatever CreateP1 held before that check, not a fresh snapshot.
                    CreatePic1.Size = My.Settings.CreateP1
                End If

                If CreatePic2.Visible Then
                    CreatePic2.Size = My.Settings.CreateP2
                End If

                If CreatePic3.Visible Then
                    CreatePic3.Size = My.Settings.CreateP3
                End If

                If CreatePic4.Visible Then
                    CreatePic4.Size = My.Settings.CreateP4
                End If

                If CreatePic5.Visible Then
                    CreatePic5.Size = My.Settings.CreateP5
                End If

                If CreatePic6.Visible Then
                    CreatePic6.Size = My.Settings.CreateP6
                End If

                If CreatePic7.Visible Then
                    CreatePic7.Size = My.Settings.CreateP7
                End If

                If CreatePic8.Visible Then
                    CreatePic8.Size = My.Settings.CreateP8
                End If

                If CreatePic9.Visible Then
                    CreatePic9.Size = My.Settings.CreateP9
                End If

                ' PLAYLISTCOLOR takes its size from CreateP10, mirroring where the checked branch
                ' saved it.
                If PLAYLISTCOLOR.Visible Then
                    PLAYLISTCOLOR.Size = My.Settings.CreateP10
                End If

                If CreatePic11.Visible Then
                    CreatePic11.Size = My.Settings.CreateP11
                End If

                If CreatePic12.Visible Then
                    CreatePic12.Size = My.Settings.CreateP12
                End If

                If CreatePic13.Visible Then
                    CreatePic13.Size = My.Settings.CreateP13
                End If

                If CreatePic14.Visible Then
                    CreatePic14.Size = My.Settings.CreateP14
                End If

                If CreatePic15.Visible Then
                    CreatePic15.Size = My.Settings.CreateP15
                End If

                If CreatePic16.Visible Then
                    CreatePic16.Size = My.Settings.CreateP16
                End If

                ' Each visible form is minimized and then set back to Normal, so it goes through a
                ' full state change after its size and opacity were reset. This block is separate
                ' from the CreatePic16 size restore above and runs only after all 16 sizes are
                ' applied.
                If CreatePic16.Visible Then
                    CreatePic16.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic16.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                ' The cycle walks from slot 16 down to slot 1, picture form before text form in
                ' each pair. The last two forms to be restored are therefore CreatePic1 and then
                ' CreateText1.
                If CreateText16.Visible Then
                    CreateText16.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText16.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic15.Visible Then
                    CreatePic15.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic15.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText15.Visible Then
                    CreateText15.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText15.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic14.Visible Then
                    CreatePic14.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic14.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText14.Visible Then
                    CreateText14.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText14.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic13.Visible Then
                    CreatePic13.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic13.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText13.Visible Then
                    CreateText13.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText13.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic12.Visible Then
                    CreatePic12.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic12.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText12.Visible Then
                    CreateText12.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText12.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic11.Visible Then
                    CreatePic11.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic11.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText11.Visible Then
                    CreateText11.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText11.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                ' In slot 10 the pair is PLAYLISTCOLOR and CreateText10, keeping the same
                ' picture-then-text order as the other slots.
                If PLAYLISTCOLOR.Visible Then
                    PLAYLISTCOLOR.WindowState = Windows.Forms.FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText10.Visible Then
                    CreateText10.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText10.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic9.Visible Then
                    CreatePic9.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic9.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText9.Visible Then
                    CreateText9.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText9.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic8.Visible Then
                    CreatePic8.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic8.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText8.Visible Then
                    CreateText8.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText8.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic7.Visible Then
                    CreatePic7.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic7.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText7.Visible Then
                    CreateText7.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText7.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic6.Visible Then
                    CreatePic6.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic6.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText6.Visible Then
                    CreateText6.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText6.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic5.Visible Then
                    CreatePic5.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic5.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText5.Visible Then
                    CreateText5.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText5.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic4.Visible Then
                    CreatePic4.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic4.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText4.Visible Then
                    CreateText4.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText4.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic3.Visible Then
                    CreatePic3.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic3.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText3.Visible Then
                    CreateText3.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText3.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreatePic2.Visible Then
                    CreatePic2.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic2.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                If CreateText2.Visible Then
                    CreateText2.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText2.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                ' Hidden forms are left untouched by the cycle, because each block checks Visible
                ' first, as the size restore does.
                If CreatePic1.Visible Then
                    CreatePic1.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreatePic1.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                ' CreateText1 is the final form handled, so any layout or focus change caused by
                ' restoring a window comes from this form last.
                If CreateText1.Visible Then
                    CreateText1.WindowState = Windows.Forms.FormWindowState.Minimized
                    CreateText1.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                ' From Unchecked this assignment changes nothing and raises no event. From
                ' Indeterminate, Checked goes from True to False, which raises CheckedChanged. The
                ' handler then runs this Else branch a second time with the box already Unchecked,
                ' and that second pass stops here without raising the event again.
                LineEffects.CheckState = CheckState.Unchecked

            End If

        Catch ex As Exception

        End Try

    End Sub

End Class

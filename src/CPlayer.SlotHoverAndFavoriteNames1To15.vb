' Feeds one saved favorite sound into the player lists. It also lets a row of paired list boxes
' and name boxes switch between a narrow state, where the name box shows, and a wide state, where
' it is hidden. Finally, it stores each name box's text in the user settings. A hover widens one
' list box to 800 and hides its paired name box, while the AssignAtrib1 and AssignAtrib2 buttons
' narrow a whole group back to 80 and show its name boxes, so both kinds of handler work on the
' Size and Visible state of the same controls. The name buttons each copy one text box into one
' settings property and then persist the settings store. Option Compare Text makes string
' comparisons in this file case-insensitive.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing unless SelectionsCollageChk is checked. When it is, the same stored value
    ''' My.Settings.soundsel13 is appended to every list whose selector is checked. For example,
    ''' with SelectPlayer2 and SelectMainPlayer both checked, the value lands once in ChordsDJList2
    ''' and once in MainListBox1.
    ''' </summary>
    Private Sub favoriteS13_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles favoriteS13.MouseDoubleClick
        Try
            If SelectionsCollageChk.CheckState = CheckState.Checked Then
                ' The player checks are separate Ifs, not an ElseIf chain, so any mix of them,
                ' from none to all eight, can receive the value in a single double-click.
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' Items.Add does not look for an existing entry, so each further double-click
                    ' appends another copy of the same value to the list.
                    ChordsDJList1.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel13)
                End If
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel13)
                End If
                ' The Screener list is fed only when the MonitorMainPlayer check is set and
                ' Screener is currently shown; a hidden Screener gets nothing even with the check
                ' set.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel13)
                    End If
                End If
                ' Hiding comes after every add. If any earlier Add throws, control jumps to the
                ' Catch first and favoriteS13 stays visible.
                If HideSelecAfter.CheckState = CheckState.Checked Then
                    favoriteS13.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Restores list boxes A to M to the narrow 80-wide state and shows their name boxes 1 to 13,
    ''' undoing any widening done by their hover handlers. ListBoxN onward is left untouched by this
    ''' button.
    ''' </summary>
    Private Sub AssignAtrib1_Click(sender As Object, e As System.EventArgs) Handles AssignAtrib1.Click
        Try
            ' Only the width differs between the two states: this 80 by 15 size and the hover size
            ' of 800 by 15 both keep the height at 15.
            ListBoxA.Size = New Size(80, 15)
            ' Each list box is paired by position with one name box, A with 1 through M with 13.
            ' The narrow size and the visible name are set together for each pair.
            AssignName1.Visible = True
            ListBoxB.Size = New Size(80, 15)
            AssignName2.Visible = True
            ListBoxC.Size = New Size(80, 15)
            AssignName3.Visible = True
            ListBoxD.Size = New Size(80, 15)
            AssignName4.Visible = True
            ListBoxE.Size = New Size(80, 15)
            AssignName5.Visible = True
            ListBoxF.Size = New Size(80, 15)
            AssignName6.Visible = True
            ListBoxG.Size = New Size(80, 15)
            AssignName7.Visible = True
            ListBoxH.Size = New Size(80, 15)
            AssignName8.Visible = True
            ListBoxI.Size = New Size(80, 15)
            AssignName9.Visible = True
            ListBoxJ.Size = New Size(80, 15)
            AssignName10.Visible = True
            ListBoxK.Size = New Size(80, 15)
            AssignName11.Visible = True
            ListBoxL.Size = New Size(80, 15)
            AssignName12.Visible = True
            ListBoxM.Size = New Size(80, 15)
            AssignName13.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Widens ListBoxA from 80 to 800 and hides its name box AssignName1. Within this file, only a
    ''' click on AssignAtrib1 brings the pair back to the narrow state.
    ''' </summary>
    Private Sub ListBoxA_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxA.MouseHover
        Try
            ' Setting the same size again is harmless, so hovering over a box that is already wide
            ' changes nothing.
            ListBoxA.Size = New Size(800, 15)
            AssignName1.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Collapses ListBoxN to ListBoxZ to 80 wide, as AssignAtrib1 does for ListBoxA to ListBoxM,
    ''' and shows name boxes 14 to 26 again. ListBoxA to ListBoxM are not resized
    ''' here.
    ''' </summary>
    Private Sub AssignAtrib2_Click(sender As Object, e As System.EventArgs) Handles AssignAtrib2.Click
        ' If any line fails, the rest are skipped and the pairs below keep whatever width and
        ' visibility they had, with no message shown.
        Try
            ListBoxN.Size = New Size(80, 15)
            AssignName14.Visible = True
            ListBoxO.Size = New Size(80, 15)
            AssignName15.Visible = True
            ListBoxP.Size = New Size(80, 15)
            AssignName16.Visible = True
            ListBoxQ.Size = New Size(80, 15)
            AssignName17.Visible = True
            ListBoxR.Size = New Size(80, 15)
            AssignName18.Visible = True
            ListBoxS.Size = New Size(80, 15)
            AssignName19.Visible = True
            ListBoxT.Size = New Size(80, 15)
            AssignName20.Visible = True
            ListBoxU.Size = New Size(80, 15)
            AssignName21.Visible = True
            ListBoxV.Size = New Size(80, 15)
            AssignName22.Visible = True
            ListBoxW.Size = New Size(80, 15)
            AssignName23.Visible = True
            ListBoxX.Size = New Size(80, 15)
            AssignName24.Visible = True
            ListBoxY.Size = New Size(80, 15)
            AssignName25.Visible = True
            ' ListBoxZ and AssignName26 close the second group, so after both buttons are clicked
            ' all 26 list boxes are narrow and all 26 name boxes show.
            ListBoxZ.Size = New Size(80, 15)
            AssignName26.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as ListBoxA, using pair B with AssignName2. A bare Catch here behaves like the
    ''' Catch ex As Exception used for ListBoxA, since neither reads the error.
    ''' </summary>
    Private Sub ListBoxB_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxB.MouseHover
        Try
            ListBoxB.Size = New Size(800, 15)
            AssignName2.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxC_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxC.MouseHover
        Try
            ListBoxC.Size = New Size(800, 15)
            AssignName3.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxD_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxD.MouseHover
        Try
            ListBoxD.Size = New Size(800, 15)
            AssignName4.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxE_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxE.MouseHover
        Try
            ListBoxE.Size = New Size(800, 15)
            AssignName5.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxF_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxF.MouseHover
        Try
            ListBoxF.Size = New Size(800, 15)
            AssignName6.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxG_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxG.MouseHover
        Try
            ListBoxG.Size = New Size(800, 15)
            AssignName7.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxH_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxH.MouseHover
        Try
            ListBoxH.Size = New Size(800, 15)
            AssignName8.Visible = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ListBoxI pairs with AssignName9. The letter's place in the alphabet gives the name box
    ''' number, so I, the ninth letter, maps to 9.
    ''' </summary>
    Private Sub ListBoxI_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxI.MouseHover
        Try
            ListBoxI.Size = New Size(800, 15)
            AssignName9.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxJ_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxJ.MouseHover
        Try
            ListBoxJ.Size = New Size(800, 15)
            AssignName10.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxK_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxK.MouseHover
        Try
            ListBoxK.Size = New Size(800, 15)
            AssignName11.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxL_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxL.MouseHover
        Try
            ListBoxL.Size = New Size(800, 15)
            AssignName12.Visible = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ListBoxM is the last pair that AssignAtrib1 restores; a click on AssignAtrib2 does not
    ''' narrow it.
    ''' </summary>
    Private Sub ListBoxM_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxM.MouseHover
        Try
            ListBoxM.Size = New Size(800, 15)
            AssignName13.Visible = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ListBoxN opens the second group, pairing N with AssignName14, and only AssignAtrib2 narrows
    ''' it back to 80.
    ''' </summary>
    Private Sub ListBoxN_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxN.MouseHover
        Try
            ListBoxN.Size = New Size(800, 15)
            AssignName14.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxO_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxO.MouseHover
        Try
            ListBoxO.Size = New Size(800, 15)
            AssignName15.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxP_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxP.MouseHover
        Try
            ListBoxP.Size = New Size(800, 15)
            AssignName16.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxQ_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxQ.MouseHover
        Try
            ListBoxQ.Size = New Size(800, 15)
            AssignName17.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxR_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxR.MouseHover
        Try
            ListBoxR.Size = New Size(800, 15)
            AssignName18.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxS_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxS.MouseHover
        Try
            ListBoxS.Size = New Size(800, 15)
            AssignName19.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxT_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxT.MouseHover
        Try
            ListBoxT.Size = New Size(800, 15)
            AssignName20.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxU_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxU.MouseHover
        Try
            ListBoxU.Size = New Size(800, 15)
            AssignName21.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxV_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxV.MouseHover
        Try
            ListBoxV.Size = New Size(800, 15)
            AssignName22.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxW_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxW.MouseHover
        Try
            ListBoxW.Size = New Size(800, 15)
            AssignName23.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxX_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxX.MouseHover
        Try
            ListBoxX.Size = New Size(800, 15)
            AssignName24.Visible = False
        Catch
        End Try
    End Sub
    Private Sub ListBoxY_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxY.MouseHover
        Try
            ListBoxY.Size = New Size(800, 15)
            AssignName25.Visible = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ListBoxZ with AssignName26 is the last of the 26 hover handlers, with letters A to Z and
    ''' name numbers 1 to 26 running in step.
    ''' </summary>
    Private Sub ListBoxZ_MouseHover(sender As Object, e As System.EventArgs) Handles ListBoxZ.MouseHover
        Try
            ListBoxZ.Size = New Size(800, 15)
            AssignName26.Visible = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Copies the current text of AssignName1 into the PlnamSf1 setting, with no check of its
    ''' content, and then persists it.
    ''' </summary>
    Private Sub PNameS1_Click(sender As Object, e As System.EventArgs) Handles PNameS1.Click
        Try
            My.Settings.PlnamSf1 = AssignName1.Text
            ' The confirmation below only appears after Save returns. If Save throws, a message
            ' reports it and the new value stays only in memory.
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            ' The failure message stacks English, then Spanish, then the exception text, with two
            ' vbCr characters putting a blank line between each part.
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' PNameS2 to PNameS13 repeat PNameS1 for their own index: button N writes AssignNameN.Text
    ''' into PlnamSfN. For example, name box 7 is saved only by PNameS7.
    ''' </summary>
    Private Sub PNameS2_Click(sender As Object, e As System.EventArgs) Handles PNameS2.Click
        Try
            My.Settings.PlnamSf2 = AssignName2.Text
            My.Settings.Save()
            ' The success box uses the Exclamation style and the failure box uses Critical, so the
            ' two outcomes show different icons.
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS3_Click(sender As Object, e As System.EventArgs) Handles PNameS3.Click
        Try
            My.Settings.PlnamSf3 = AssignName3.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS4_Click(sender As Object, e As System.EventArgs) Handles PNameS4.Click
        Try
            My.Settings.PlnamSf4 = AssignName4.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS5_Click(sender As Object, e As System.EventArgs) Handles PNameS5.Click
        Try
            My.Settings.PlnamSf5 = AssignName5.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS6_Click(sender As Object, e As System.EventArgs) Handles PNameS6.Click
        Try
            My.Settings.PlnamSf6 = AssignName6.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS7_Click(sender As Object, e As System.EventArgs) Handles PNameS7.Click
        Try
            My.Settings.PlnamSf7 = AssignName7.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' My.Settings.Save writes out the whole settings store, so any other setting changed in memory
    ''' since the last save is persisted along with PlnamSf8.
    ''' </summary>
    Private Sub PNameS8_Click(sender As Object, e As System.EventArgs) Handles PNameS8.Click
        Try
            My.Settings.PlnamSf8 = AssignName8.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS9_Click(sender As Object, e As System.EventArgs) Handles PNameS9.Click
        Try
            My.Settings.PlnamSf9 = AssignName9.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS10_Click(sender As Object, e As System.EventArgs) Handles PNameS10.Click
        Try
            My.Settings.PlnamSf10 = AssignName10.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS11_Click(sender As Object, e As System.EventArgs) Handles PNameS11.Click
        Try
            My.Settings.PlnamSf11 = AssignName11.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS12_Click(sender As Object, e As System.EventArgs) Handles PNameS12.Click
        Try
            My.Settings.PlnamSf12 = AssignName12.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Private Sub PNameS13_Click(sender As Object, e As System.EventArgs) Handles PNameS13.Click
        Try
            My.Settings.PlnamSf13 = AssignName13.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' The buttons for slots 14 and 15 are named PName14 and PName15, without the S used by slots 1
    ''' to 13. The Handles clause has to match those exact names for the click to reach this method.
    ''' </summary>
    Private Sub PName14_Click(sender As Object, e As System.EventArgs) Handles PName14.Click
        Try
            My.Settings.PlnamSf14 = AssignName14.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Slot 15 keeps the same copy-then-save order. Reversing it would persist the old name and
    ''' leave the new one only in memory until some later save.
    ''' </summary>
    Private Sub PName15_Click(sender As Object, e As System.EventArgs) Handles PName15.Click
        Try
            My.Settings.PlnamSf15 = AssignName15.Text
            My.Settings.Save()
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." + vbCr + vbCr + "No guardado." + vbCr + vbCr + ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
End Class

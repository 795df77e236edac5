' Animates picture boxes on the player form by resizing them a fixed step on every timer tick,
' either shrinking them towards zero and snapping back to a preset size, or growing them from
' their current size and collapsing them to 0x0 once they reach 605 high or 868 wide. The step for
' each tick is read afresh from a text box: PictureSizingInp1/PictureGroSizingInp1 for the
' DjPicbox group and PictureSizingInp2/PictureGroSizingInp2 for the CreatePic group. Checkbox
' handlers decide which timers run, mapping PicChngeSel1–8 to the DjPicbox grow timers and
' PicChngeSel9–16 to the CreatePic shrink and grow timers. Every handler wraps its body in an
' empty Catch, so bad input or any other exception makes that tick or toggle do nothing.
Option Explicit On
Imports System.Data.OleDb
Imports System.Security
Imports System.Media
Imports WMPLib
Imports Microsoft.VisualBasic.FileIO
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shrinks CreatePic1 by the same step in both dimensions on each tick and snaps it back to
    ''' 217x305 once a dimension reaches zero, so an enabled timer loops the shrink forever. For
    ''' example, with a step of 7 from 217x305, the width hits 0 on tick 31 while the height is 305
    ''' - 217 = 88, and the box resets. Timer261 is started and stopped by
    ''' PictureSizingChk2_CheckedChanged according to PicChngeSel9.
    ''' </summary>
    Public Sub Timer261_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer261.Tick
        Try
            ' The text is converted implicitly to Integer on every tick, so an edited step takes
            ' effect on the next tick. Empty or non-numeric text throws, and the empty Catch turns
            ' that tick into a no-op that leaves the size unchanged.
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic1.Height = CreatePic1.Height - inputform
            CreatePic1.Width = CreatePic1.Width - inputform
            ' The reset fires only when a dimension lands exactly on 0. Because Or evaluates both
            ' sides, either dimension reaching zero is enough.
            If CreatePic1.Height = 0 Or CreatePic1.Width = 0 Then
                CreatePic1.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starts or stops the eight DjPicbox grow timers (Timer269–Timer276) according to
    ''' PicChngeSel1–8 when the first grow checkbox is toggled, and stops all of them when it is
    ''' cleared. The selection checkboxes are read only here, so changing a PicChngeSel box later
    ''' has no effect in this code until this checkbox is toggled again.
    ''' </summary>
    Public Sub PictureGroSizingChk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureGroSizingChk1.CheckedChanged
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                ' Keeps the two grow modes exclusive: while this box is checked the CreatePic grow
                ' checkbox cannot be changed, and PictureGroSizingChk2_CheckedChanged applies the
                ' same rule in the other direction.
                PictureGroSizingChk2.Enabled = False
                If PicChngeSel1.CheckState = CheckState.Checked Then
                    Timer269.Start()
                Else
                    Timer269.Stop()
                End If
                If PicChngeSel2.CheckState = CheckState.Checked Then
                    Timer270.Start()
                Else
                    Timer270.Stop()
                End If
                If PicChngeSel3.CheckState = CheckState.Checked Then
                    Timer271.Start()
                Else
                    Timer271.Stop()
                End If
                If PicChngeSel4.CheckState = CheckState.Checked Then
                    Timer272.Start()
                Else
                    Timer272.Stop()
                End If
                If PicChngeSel5.CheckState = CheckState.Checked Then
                    Timer273.Start()
                Else
                    Timer273.Stop()
                End If
                If PicChngeSel6.CheckState = CheckState.Checked Then
                    Timer274.Start()
                Else
                    Timer274.Stop()
                End If
                If PicChngeSel7.CheckState = CheckState.Checked Then
                    Timer275.Start()
                Else
                    Timer275.Stop()
                End If
                If PicChngeSel8.CheckState = CheckState.Checked Then
                    Timer276.Start()
                Else
                    Timer276.Stop()
                End If
            Else
                ' An Indeterminate state also falls into this branch, because only Checked is
                ' tested, and is forced back to Unchecked. When the box is already unchecked the
                ' assignment changes nothing and raises no second event.
                PictureGroSizingChk1.CheckState = CheckState.Unchecked
                PictureGroSizingChk2.Enabled = True
                ' Every grow timer for this group is stopped regardless of the selections, so
                ' clearing the checkbox always halts the DjPicbox growth handled here.
                Timer269.Stop()
                Timer270.Stop()
                Timer271.Stop()
                Timer272.Stop()
                Timer273.Stop()
                Timer274.Stop()
                Timer275.Stop()
                Timer276.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrinks DjPicbox2 by the PictureSizingInp1 step on each tick and restores it to 868x605 when
    ''' a dimension reaches 0. From 868x605 with a step of 5, the height reaches 0 on tick 121 while
    ''' the width is 868 - 605 = 263, and the box resets.
    ''' </summary>
    Public Sub Timer254_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer254.Tick
        Try
            Dim inputform As Integer = PictureSizingInp1.Text
            DjPicbox2.Height = DjPicbox2.Height - inputform
            DjPicbox2.Width = DjPicbox2.Width - inputform
            If DjPicbox2.Height = 0 Or DjPicbox2.Width = 0 Then
                DjPicbox2.Size = New Size(868, 605)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink-and-reset loop for DjPicbox3, using the large 868x605 restore size.
    ''' </summary>
    Public Sub Timer255_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer255.Tick
        Try
            Dim inputform As Integer = PictureSizingInp1.Text
            DjPicbox3.Height = DjPicbox3.Height - inputform
            DjPicbox3.Width = DjPicbox3.Width - inputform
            If DjPicbox3.Height = 0 Or DjPicbox3.Width = 0 Then
                DjPicbox3.Size = New Size(868, 605)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink-and-reset loop for DjPicbox4, using the large 868x605 restore size.
    ''' </summary>
    Public Sub Timer256_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer256.Tick
        Try
            Dim inputform As Integer = PictureSizingInp1.Text
            DjPicbox4.Height = DjPicbox4.Height - inputform
            DjPicbox4.Width = DjPicbox4.Width - inputform
            If DjPicbox4.Height = 0 Or DjPicbox4.Width = 0 Then
                DjPicbox4.Size = New Size(868, 605)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink loop for DjPicbox5, but the restore size is 217x305, which matches DjPicbox6 and
    ''' DjPicbox7 and the CreatePic boxes rather than DjPicbox2–4.
    ''' </summary>
    Public Sub Timer257_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer257.Tick
        Try
            Dim inputform As Integer = PictureSizingInp1.Text
            DjPicbox5.Height = DjPicbox5.Height - inputform
            DjPicbox5.Width = DjPicbox5.Width - inputform
            If DjPicbox5.Height = 0 Or DjPicbox5.Width = 0 Then
                DjPicbox5.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink loop for DjPicbox6, restoring it to 217x305.
    ''' </summary>
    Public Sub Timer258_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer258.Tick
        Try
            Dim inputform As Integer = PictureSizingInp1.Text
            DjPicbox6.Height = DjPicbox6.Height - inputform
            DjPicbox6.Width = DjPicbox6.Width - inputform
            If DjPicbox6.Height = 0 Or DjPicbox6.Width = 0 Then
                DjPicbox6.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same shrink loop for DjPicbox7, restoring it to 217x305.
    ''' </summary>
    Public Sub Timer259_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer259.Tick
        Try
            Dim inputform As Integer = PictureSizingInp1.Text
            DjPicbox7.Height = DjPicbox7.Height - inputform
            DjPicbox7.Width = DjPicbox7.Width - inputform
            If DjPicbox7.Height = 0 Or DjPicbox7.Width = 0 Then
                DjPicbox7.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grows DjPicbox1 by the PictureGroSizingInp1 step on each tick while the first grow checkbox
    ''' stays checked. When the box reaches the 605/868 limit it collapses to 0x0, so the growth
    ''' restarts from nothing and loops.
    ''' </summary>
    Public Sub Timer269_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer269.Tick
        Try
            ' Checking the checkbox on every tick stops the resizing as soon as the box is
            ' cleared, even if the timer itself is still running.
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox1.Height = DjPicbox1.Height + inputform
                DjPicbox1.Width = DjPicbox1.Width + inputform
                ' With equal steps a box that starts square keeps width equal to height, so the
                ' 605 height limit is reached first. For example, from 0x0 with a step of 10 the
                ' box is 610x610 after 61 ticks and collapses. While FrontPicTimActAll is checked,
                ' AndAlso skips the collapse and the box keeps growing without any limit.
                If (DjPicbox1.Height >= 605 Or DjPicbox1.Width >= 868) AndAlso FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                    DjPicbox1.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for DjPicbox2, driven by PicChngeSel2 and governed by
    ''' FrontPicTimActAll.
    ''' </summary>
    Public Sub Timer270_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer270.Tick
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox2.Height = DjPicbox2.Height + inputform
                DjPicbox2.Width = DjPicbox2.Width + inputform
                If (DjPicbox2.Height >= 605 Or DjPicbox2.Width >= 868) AndAlso FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                    DjPicbox2.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for DjPicbox3, driven by PicChngeSel3 and governed by
    ''' FrontPicTimActAll.
    ''' </summary>
    Public Sub Timer271_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer271.Tick
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox3.Height = DjPicbox3.Height + inputform
                DjPicbox3.Width = DjPicbox3.Width + inputform
                If (DjPicbox3.Height >= 605 Or DjPicbox3.Width >= 868) AndAlso FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                    DjPicbox3.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for DjPicbox4, driven by PicChngeSel4 and governed by
    ''' FrontPicTimActAll.
    ''' </summary>
    Public Sub Timer272_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer272.Tick
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox4.Height = DjPicbox4.Height + inputform
                DjPicbox4.Width = DjPicbox4.Width + inputform
                If (DjPicbox4.Height >= 605 Or DjPicbox4.Width >= 868) AndAlso FrontPicTimActAll.CheckState = CheckState.Unchecked Then
                    DjPicbox4.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for DjPicbox5, driven by PicChngeSel5.
    ''' </summary>
    Public Sub Timer273_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer273.Tick
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox5.Height = DjPicbox5.Height + inputform
                DjPicbox5.Width = DjPicbox5.Width + inputform
                ' From DjPicbox5 through DjPicbox8 the limit is governed by FrontPicTimActAll2
                ' instead of FrontPicTimActAll, so each set of four boxes can be allowed to grow
                ' without limit on its own.
                If (DjPicbox5.Height >= 605 Or DjPicbox5.Width >= 868) AndAlso FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                    DjPicbox5.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for DjPicbox6, governed by FrontPicTimActAll2.
    ''' </summary>
    Public Sub Timer274_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer274.Tick
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox6.Height = DjPicbox6.Height + inputform
                DjPicbox6.Width = DjPicbox6.Width + inputform
                If (DjPicbox6.Height >= 605 Or DjPicbox6.Width >= 868) AndAlso FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                    DjPicbox6.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for DjPicbox7, governed by FrontPicTimActAll2.
    ''' </summary>
    Public Sub Timer275_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer275.Tick
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox7.Height = DjPicbox7.Height + inputform
                DjPicbox7.Width = DjPicbox7.Width + inputform
                If (DjPicbox7.Height >= 605 Or DjPicbox7.Width >= 868) AndAlso FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                    DjPicbox7.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for DjPicbox8, driven by PicChngeSel8 and governed by
    ''' FrontPicTimActAll2.
    ''' </summary>
    Public Sub Timer276_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer276.Tick
        Try
            If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                Dim inputform As Integer = PictureGroSizingInp1.Text
                DjPicbox8.Height = DjPicbox8.Height + inputform
                DjPicbox8.Width = DjPicbox8.Width + inputform
                If (DjPicbox8.Height >= 605 Or DjPicbox8.Width >= 868) AndAlso FrontPicTimActAll2.CheckState = CheckState.Unchecked Then
                    DjPicbox8.Size = New Size(0, 0)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of PictureGroSizingChk1_CheckedChanged for the CreatePic group: PicChngeSel9–16 start
    ''' or stop Timer277–Timer284, and clearing the box stops all eight timers and re-enables the
    ''' DjPicbox grow checkbox.
    ''' </summary>
    Public Sub PictureGroSizingChk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureGroSizingChk2.CheckedChanged
        Try
            If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                PictureGroSizingChk1.Enabled = False
                If PicChngeSel9.CheckState = CheckState.Checked Then
                    ' PicChngeSel9 also selects Timer261 in the shrink handler below, so if both
                    ' modes are on, two timers resize CreatePic1 in opposite directions. The net
                    ' change per tick then depends on the two steps.
                    Timer277.Start()
                Else
                    Timer277.Stop()
                End If
                If PicChngeSel10.CheckState = CheckState.Checked Then
                    Timer278.Start()
                Else
                    Timer278.Stop()
                End If
                If PicChngeSel11.CheckState = CheckState.Checked Then
                    Timer279.Start()
                Else
                    Timer279.Stop()
                End If
                If PicChngeSel12.CheckState = CheckState.Checked Then
                    Timer280.Start()
                Else
                    Timer280.Stop()
                End If
                If PicChngeSel13.CheckState = CheckState.Checked Then
                    Timer281.Start()
                Else
                    Timer281.Stop()
                End If
                If PicChngeSel14.CheckState = CheckState.Checked Then
                    Timer282.Start()
                Else
                    Timer282.Stop()
                End If
                If PicChngeSel15.CheckState = CheckState.Checked Then
                    Timer283.Start()
                Else
                    Timer283.Stop()
                End If
                If PicChngeSel16.CheckState = CheckState.Checked Then
                    Timer284.Start()
                Else
                    Timer284.Stop()
                End If
            Else
                ' As in the first grow handler, this forces an Indeterminate state back to
                ' Unchecked, and clearing the box always stops every CreatePic grow timer.
                PictureGroSizingChk2.CheckState = CheckState.Unchecked
                PictureGroSizingChk1.Enabled = True
                Timer277.Stop()
                Timer278.Stop()
                Timer279.Stop()
                Timer280.Stop()
                Timer281.Stop()
                Timer282.Stop()
                Timer283.Stop()
                Timer284.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles PicShrinkSizeChk2 despite the method name, starting or stopping the CreatePic shrink
    ''' timers Timer261–Timer268 from PicChngeSel9–16. Unlike the grow handlers, it does not disable
    ''' any other checkbox, so shrink and grow can be switched on together.
    ''' </summary>
    Public Sub PictureSizingChk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicShrinkSizeChk2.CheckedChanged
        Try
            If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                If PicChngeSel9.CheckState = CheckState.Checked Then
                    Timer261.Start()
                Else
                    Timer261.Stop()
                End If
                If PicChngeSel10.CheckState = CheckState.Checked Then
                    Timer262.Start()
                Else
                    Timer262.Stop()
                End If
                If PicChngeSel11.CheckState = CheckState.Checked Then
                    Timer263.Start()
                Else
                    Timer263.Stop()
                End If
                If PicChngeSel12.CheckState = CheckState.Checked Then
                    Timer264.Start()
                Else
                    Timer264.Stop()
                End If
                If PicChngeSel13.CheckState = CheckState.Checked Then
                    Timer265.Start()
                Else
                    Timer265.Stop()
                End If
                If PicChngeSel14.CheckState = CheckState.Checked Then
                    Timer266.Start()
                Else
                    Timer266.Stop()
                End If
                If PicChngeSel15.CheckState = CheckState.Checked Then
                    Timer267.Start()
                Else
                    Timer267.Stop()
                End If
                If PicChngeSel16.CheckState = CheckState.Checked Then
                    Timer268.Start()
                Else
                    Timer268.Stop()
                End If
            Else
                ' Clearing the shrink checkbox stops all eight CreatePic shrink timers, whatever
                ' the PicChngeSel boxes say.
                PicShrinkSizeChk2.CheckState = CheckState.Unchecked
                Timer261.Stop()
                Timer262.Stop()
                Timer263.Stop()
                Timer264.Stop()
                Timer265.Stop()
                Timer266.Stop()
                Timer267.Stop()
                Timer268.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink loop for CreatePic2, with the same 217x305 restore size and PictureSizingInp2 step as
    ''' Timer261.
    ''' </summary>
    Public Sub Timer262_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer262.Tick
        Try
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic2.Height = CreatePic2.Height - inputform
            CreatePic2.Width = CreatePic2.Width - inputform
            If CreatePic2.Height = 0 Or CreatePic2.Width = 0 Then
                CreatePic2.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink loop for CreatePic3, with the same 217x305 restore size and PictureSizingInp2 step as
    ''' Timer261.
    ''' </summary>
    Public Sub Timer263_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer263.Tick
        Try
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic3.Height = CreatePic3.Height - inputform
            CreatePic3.Width = CreatePic3.Width - inputform
            If CreatePic3.Height = 0 Or CreatePic3.Width = 0 Then
                CreatePic3.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink loop for CreatePic4, with the same 217x305 restore size and PictureSizingInp2 step as
    ''' Timer261.
    ''' </summary>
    Public Sub Timer264_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer264.Tick
        Try
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic4.Height = CreatePic4.Height - inputform
            CreatePic4.Width = CreatePic4.Width - inputform
            If CreatePic4.Height = 0 Or CreatePic4.Width = 0 Then
                CreatePic4.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink loop for CreatePic5, with the same 217x305 restore size and PictureSizingInp2 step as
    ''' Timer261.
    ''' </summary>
    Public Sub Timer265_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer265.Tick
        Try
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic5.Height = CreatePic5.Height - inputform
            CreatePic5.Width = CreatePic5.Width - inputform
            If CreatePic5.Height = 0 Or CreatePic5.Width = 0 Then
                CreatePic5.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink loop for CreatePic6, with the same 217x305 restore size and PictureSizingInp2 step as
    ''' Timer261.
    ''' </summary>
    Public Sub Timer266_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer266.Tick
        Try
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic6.Height = CreatePic6.Height - inputform
            CreatePic6.Width = CreatePic6.Width - inputform
            If CreatePic6.Height = 0 Or CreatePic6.Width = 0 Then
                CreatePic6.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink loop for CreatePic7, with the same 217x305 restore size and PictureSizingInp2 step as
    ''' Timer261.
    ''' </summary>
    Public Sub Timer267_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer267.Tick
        Try
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic7.Height = CreatePic7.Height - inputform
            CreatePic7.Width = CreatePic7.Width - inputform
            If CreatePic7.Height = 0 Or CreatePic7.Width = 0 Then
                CreatePic7.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrink loop for CreatePic8, with the same 217x305 restore size and PictureSizingInp2 step as
    ''' Timer261.
    ''' </summary>
    Public Sub Timer268_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer268.Tick
        Try
            Dim inputform As Integer = PictureSizingInp2.Text
            CreatePic8.Height = CreatePic8.Height - inputform
            CreatePic8.Width = CreatePic8.Width - inputform
            If CreatePic8.Height = 0 Or CreatePic8.Width = 0 Then
                CreatePic8.Size = New Size(217, 305)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grows CreatePic1 by the PictureGroSizingInp2 step on each tick. Unlike the DjPicbox grow
    ''' timers, it neither re-checks its grow checkbox nor consults a FrontPicTimActAll box, so the
    ''' collapse at the limit always applies while the timer runs.
    ''' </summary>
    Public Sub Timer277_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer277.Tick
        Try
            Dim inputform As Integer = PictureGroSizingInp2.Text
            CreatePic1.Height = CreatePic1.Height + inputform
            CreatePic1.Width = CreatePic1.Width + inputform
            ' From the 217x305 size that the shrink loop restores, with a step of 50, the height
            ' passes 605 on tick 6 (305 + 300) while the width is 517, so the box collapses to 0x0
            ' and then regrows from there.
            If CreatePic1.Height >= 605 Or CreatePic1.Width >= 868 Then
                CreatePic1.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for CreatePic2, driven by PicChngeSel10 through Timer278.
    ''' </summary>
    Public Sub Timer278_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer278.Tick
        Try
            Dim inputform As Integer = PictureGroSizingInp2.Text
            CreatePic2.Height = CreatePic2.Height + inputform
            CreatePic2.Width = CreatePic2.Width + inputform
            If CreatePic2.Height >= 605 Or CreatePic2.Width >= 868 Then
                CreatePic2.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Grow-and-collapse loop for CreatePic3, driven by PicChngeSel11 through Timer279, with the
    ''' same 605/868 limit and 0x0 collapse as the other CreatePic grow timers.
    ''' </summary>
    Public Sub Timer279_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer279.Tick
        Try
            Dim inputform As Integer = PictureGroSizingInp2.Text
            CreatePic3.Height = CreatePic3.Height + inputform
            CreatePic3.Width = CreatePic3.Width + inputform
            If CreatePic3.Height >= 605 Or CreatePic3.Width >= 868 Then
                CreatePic3.Size = New Size(0, 0)
            End If
        Catch
        End Try
    End Sub

End Class

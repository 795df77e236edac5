' Lets the user give one numbered inner frame of the CreatePic1 preview its own border colour. The
' click handler first checks the number typed into PicClos. It then compares that number with each
' of 1 to 50 in turn. The matching block opens the shared ColorDialog1 and, on OK, paints four
' named panels of CreatePic1 with the chosen colour. Option Compare Text affects only
' string-to-string comparisons; every test here compares the text with a number, so the text is
' converted and compared numerically and this setting does not change which frame matches. The
' only state carried between clicks is the dialog's own, which keeps the last picked colour until
' a cancel resets it.
Option Compare Text
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colours the four border panels of one inner frame in the preview. PicClos.Text is read again
    ''' for every test. Each If below stands alone, so at most one block matches a given number and
    ''' at most one colour dialog opens per click. Text that is not a number gets the range notice.
    ''' </summary>
    Private Sub PicInPicFrmColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicInPicFrmColors.Click
        'Chandeliers Error handeling
        Try

            ' The text is converted to a number here, so the range is 1 to 50 with fractions
            ' allowed: 0.9, 51 and text that is not a number are rejected, but 50.9 is accepted. A
            ' fractional value passes this check but equals none of the frame tests below, so
            ' nothing is coloured. Or evaluates both sides, so the text is converted twice.
            If Not IsNumeric(PicClos.Text) OrElse (PicClos.Text < 1 Or PicClos.Text >= 51) Then
                ' Chr(13) is a carriage return, so the Spanish text appears on its own line below
                ' the English one; the message is informational only and changes no panel.
                MsgBox("Enter The Inner Frame Number from: 1 - 50" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 50", MsgBoxStyle.Information)
                ' Leaving here skips all fifty frame tests, so rejected input never opens the
                ' colour dialog or alters any panel.
                Exit Sub
            End If

            ' Comparing with the number 1 converts the text to a number, so "1", "01" and "1.0"
            ' all select frame 1. Frames 2 to 50 are compared with numbers too, so "02" selects
            ' frame 2.
            If PicClos.Text = 1 Then

                ' ShowDialog is modal and returns only when the user closes the dialog, so the
                ' assignments below always see the final choice; only Cancel counts as no change,
                ' and any other result falls to the Else and applies the colour.
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ' Reset returns the dialog's options and selected colour to their defaults, so
                    ' the next frame's dialog opens at the default colour instead of the last one
                    ' picked; the panels of this frame keep whatever colour they already had.
                    ColorDialog1.Reset()
                Else

                    ' The same ColorDialog1.Color is read four times and keeps its value until the
                    ' dialog is opened again, so all four panels get one identical colour; for
                    ' example, choosing red for frame 1 turns Panel5, Panel6, Panel7 and Panel8
                    ' red and leaves every other frame unchanged.
                    CreatePic1.Panel5.BackColor = ColorDialog1.Color
                    CreatePic1.Panel6.BackColor = ColorDialog1.Color
                    CreatePic1.Panel7.BackColor = ColorDialog1.Color
                    CreatePic1.Panel8.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 2 skips Panel9 and uses Panel10 to Panel13; the groups are not evenly spaced
            ' through the file, so a panel cannot be worked out from the frame number, and each
            ' block names its four panels explicitly.
            If PicClos.Text = 2 Then

                ' Because every frame shares one dialog, opening it here after an OK for frame 1
                ' starts with frame 1's colour already selected, unless that earlier dialog was
                ' cancelled and reset.
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel10.BackColor = ColorDialog1.Color
                    CreatePic1.Panel11.BackColor = ColorDialog1.Color
                    CreatePic1.Panel12.BackColor = ColorDialog1.Color
                    CreatePic1.Panel13.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 3 is Panel14 to Panel17, directly after frame 2's group, whereas one panel
            ' number is skipped before the groups of frames 2, 4, 5, 6, 7 and 8.
            If PicClos.Text = 3 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel14.BackColor = ColorDialog1.Color
                    CreatePic1.Panel15.BackColor = ColorDialog1.Color
                    CreatePic1.Panel16.BackColor = ColorDialog1.Color
                    CreatePic1.Panel17.BackColor = ColorDialog1.Color
                End If
            End If
            ' The numbers skipped between the groups of frames 3 to 7 (Panel18, Panel23, Panel28
            ' and Panel33) are not left unused; together they form frame 12's group further down.
            If PicClos.Text = 4 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel19.BackColor = ColorDialog1.Color
                    CreatePic1.Panel20.BackColor = ColorDialog1.Color
                    CreatePic1.Panel21.BackColor = ColorDialog1.Color
                    CreatePic1.Panel22.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 5 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel24.BackColor = ColorDialog1.Color
                    CreatePic1.Panel25.BackColor = ColorDialog1.Color
                    CreatePic1.Panel26.BackColor = ColorDialog1.Color
                    CreatePic1.Panel27.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 6 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel29.BackColor = ColorDialog1.Color
                    CreatePic1.Panel30.BackColor = ColorDialog1.Color
                    CreatePic1.Panel31.BackColor = ColorDialog1.Color
                    CreatePic1.Panel32.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 7 (Panel34 to Panel37) continues the rising run that starts at frame 1, where
            ' each group sits just above the previous one.
            If PicClos.Text = 7 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel34.BackColor = ColorDialog1.Color
                    CreatePic1.Panel35.BackColor = ColorDialog1.Color
                    CreatePic1.Panel36.BackColor = ColorDialog1.Color
                    CreatePic1.Panel37.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 8, Panel39 to Panel42, is the last group in the rising run; from frame 9
            ' onward the panel numbers no longer rise with the frame number.
            If PicClos.Text = 8 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel39.BackColor = ColorDialog1.Color
                    CreatePic1.Panel40.BackColor = ColorDialog1.Color
                    CreatePic1.Panel41.BackColor = ColorDialog1.Color
                    CreatePic1.Panel42.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frame 9 takes Panel53 to Panel56, above frame 10 (Panel48 to 51) and frame 11
            ' (Panel43 to 46), so from frame 9 to 11 each group starts five lower while the frame
            ' number goes up by one.
            If PicClos.Text = 9 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel53.BackColor = ColorDialog1.Color
                    CreatePic1.Panel54.BackColor = ColorDialog1.Color
                    CreatePic1.Panel55.BackColor = ColorDialog1.Color
                    CreatePic1.Panel56.BackColor = ColorDialog1.Color

                End If
            End If
            If PicClos.Text = 10 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel48.BackColor = ColorDialog1.Color
                    CreatePic1.Panel49.BackColor = ColorDialog1.Color
                    CreatePic1.Panel50.BackColor = ColorDialog1.Color
                    CreatePic1.Panel51.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frame 11's Panel43 follows straight on from frame 8's Panel42, so the panels of
            ' frames 8 to 11 cover 39 to 56 with no gaps.
            If PicClos.Text = 11 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel43.BackColor = ColorDialog1.Color
                    CreatePic1.Panel44.BackColor = ColorDialog1.Color
                    CreatePic1.Panel45.BackColor = ColorDialog1.Color
                    CreatePic1.Panel46.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frame 12 is the only group whose panels are not consecutive: 18, 23, 28 and 33 step
            ' by five, and each is a number skipped between the groups of frames 3 to 7.
            If PicClos.Text = 12 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel18.BackColor = ColorDialog1.Color
                    CreatePic1.Panel23.BackColor = ColorDialog1.Color
                    CreatePic1.Panel28.BackColor = ColorDialog1.Color
                    CreatePic1.Panel33.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frame 13 jumps to Panel208 to Panel211, far past its neighbours' numbers, so editing
            ' this frame means finding these exact panel names rather than deriving them.
            If PicClos.Text = 13 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel208.BackColor = ColorDialog1.Color
                    CreatePic1.Panel209.BackColor = ColorDialog1.Color
                    CreatePic1.Panel210.BackColor = ColorDialog1.Color
                    CreatePic1.Panel211.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frames 14 to 17 go down by five again: their groups start at Panel73, Panel68,
            ' Panel63 and Panel58, so the highest frame of this run has the lowest panels.
            If PicClos.Text = 14 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel73.BackColor = ColorDialog1.Color
                    CreatePic1.Panel74.BackColor = ColorDialog1.Color
                    CreatePic1.Panel75.BackColor = ColorDialog1.Color
                    CreatePic1.Panel76.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 15 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel68.BackColor = ColorDialog1.Color
                    CreatePic1.Panel69.BackColor = ColorDialog1.Color
                    CreatePic1.Panel70.BackColor = ColorDialog1.Color
                    CreatePic1.Panel71.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 16 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel63.BackColor = ColorDialog1.Color
                    CreatePic1.Panel64.BackColor = ColorDialog1.Color
                    CreatePic1.Panel65.BackColor = ColorDialog1.Color
                    CreatePic1.Panel66.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 17 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel58.BackColor = ColorDialog1.Color
                    CreatePic1.Panel59.BackColor = ColorDialog1.Color
                    CreatePic1.Panel60.BackColor = ColorDialog1.Color
                    CreatePic1.Panel61.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frame 18 is Panel203 to Panel206, five below frame 13's group, so these two frames
            ' are paired in the high numbers apart from the frames around them.
            If PicClos.Text = 18 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel203.BackColor = ColorDialog1.Color
                    CreatePic1.Panel204.BackColor = ColorDialog1.Color
                    CreatePic1.Panel205.BackColor = ColorDialog1.Color
                    CreatePic1.Panel206.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frames 19 to 26 form one descending run, with groups starting at Panel113, 108, 103,
            ' 98, 93, 88, 83 and 78; changing one frame's panels means keeping the neighbouring
            ' frames in this run distinct.
            If PicClos.Text = 19 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel113.BackColor = ColorDialog1.Color
                    CreatePic1.Panel114.BackColor = ColorDialog1.Color
                    CreatePic1.Panel115.BackColor = ColorDialog1.Color
                    CreatePic1.Panel116.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 20 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ' As in every block, a cancel only resets the dialog; nothing is painted, so
                    ' frame 20 keeps its previous border colour.
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel108.BackColor = ColorDialog1.Color
                    CreatePic1.Panel109.BackColor = ColorDialog1.Color
                    CreatePic1.Panel110.BackColor = ColorDialog1.Color
                    CreatePic1.Panel111.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 21 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel103.BackColor = ColorDialog1.Color
                    CreatePic1.Panel104.BackColor = ColorDialog1.Color
                    CreatePic1.Panel105.BackColor = ColorDialog1.Color
                    CreatePic1.Panel106.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 22 uses Panel98 to Panel101, the first group in this file that crosses from
            ' two-digit to three-digit panel names, which changes nothing in how it is handled.
            If PicClos.Text = 22 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel98.BackColor = ColorDialog1.Color
                    CreatePic1.Panel99.BackColor = ColorDialog1.Color
                    CreatePic1.Panel100.BackColor = ColorDialog1.Color
                    CreatePic1.Panel101.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 23 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel93.BackColor = ColorDialog1.Color
                    CreatePic1.Panel94.BackColor = ColorDialog1.Color
                    CreatePic1.Panel95.BackColor = ColorDialog1.Color
                    CreatePic1.Panel96.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 24 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel88.BackColor = ColorDialog1.Color
                    CreatePic1.Panel89.BackColor = ColorDialog1.Color
                    CreatePic1.Panel90.BackColor = ColorDialog1.Color
                    CreatePic1.Panel91.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 25 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel83.BackColor = ColorDialog1.Color
                    CreatePic1.Panel84.BackColor = ColorDialog1.Color
                    CreatePic1.Panel85.BackColor = ColorDialog1.Color
                    CreatePic1.Panel86.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 26's Panel78 to Panel81 sit just above frame 14's Panel73 to 76, so the runs
            ' for frames 14 to 17 and 19 to 26 meet end to end in panel numbering.
            If PicClos.Text = 26 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel78.BackColor = ColorDialog1.Color
                    CreatePic1.Panel79.BackColor = ColorDialog1.Color
                    CreatePic1.Panel80.BackColor = ColorDialog1.Color
                    CreatePic1.Panel81.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frames 27 to 34 form another descending run, with groups starting at Panel153, 148,
            ' 143, 138, 133, 128, 123 and 118; frame 34's Panel118 follows directly after frame
            ' 19's Panel116 group.
            If PicClos.Text = 27 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel153.BackColor = ColorDialog1.Color
                    CreatePic1.Panel154.BackColor = ColorDialog1.Color
                    CreatePic1.Panel155.BackColor = ColorDialog1.Color
                    CreatePic1.Panel156.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 28 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel148.BackColor = ColorDialog1.Color
                    CreatePic1.Panel149.BackColor = ColorDialog1.Color
                    CreatePic1.Panel150.BackColor = ColorDialog1.Color
                    CreatePic1.Panel151.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 29 has no blank line between its If lines, unlike most blocks; spacing has no
            ' effect, and the logic matches every other frame.
            If PicClos.Text = 29 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel143.BackColor = ColorDialog1.Color
                    CreatePic1.Panel144.BackColor = ColorDialog1.Color
                    CreatePic1.Panel145.BackColor = ColorDialog1.Color
                    CreatePic1.Panel146.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 30 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel138.BackColor = ColorDialog1.Color
                    CreatePic1.Panel139.BackColor = ColorDialog1.Color
                    CreatePic1.Panel140.BackColor = ColorDialog1.Color
                    CreatePic1.Panel141.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 31 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel133.BackColor = ColorDialog1.Color
                    CreatePic1.Panel134.BackColor = ColorDialog1.Color
                    CreatePic1.Panel135.BackColor = ColorDialog1.Color
                    CreatePic1.Panel136.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 32 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel128.BackColor = ColorDialog1.Color
                    CreatePic1.Panel129.BackColor = ColorDialog1.Color
                    CreatePic1.Panel130.BackColor = ColorDialog1.Color
                    CreatePic1.Panel131.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 33 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel123.BackColor = ColorDialog1.Color
                    CreatePic1.Panel124.BackColor = ColorDialog1.Color
                    CreatePic1.Panel125.BackColor = ColorDialog1.Color
                    CreatePic1.Panel126.BackColor = ColorDialog1.Color

                End If
            End If
            If PicClos.Text = 34 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel118.BackColor = ColorDialog1.Color
                    CreatePic1.Panel119.BackColor = ColorDialog1.Color
                    CreatePic1.Panel120.BackColor = ColorDialog1.Color
                    CreatePic1.Panel121.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frames 35 to 38 descend by five as well, starting at Panel173, 168, 163 and 158, and
            ' frame 38's group sits right above frame 27's.
            If PicClos.Text = 35 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel173.BackColor = ColorDialog1.Color
                    CreatePic1.Panel174.BackColor = ColorDialog1.Color
                    CreatePic1.Panel175.BackColor = ColorDialog1.Color
                    CreatePic1.Panel176.BackColor = ColorDialog1.Color

                End If
            End If
            If PicClos.Text = 36 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel168.BackColor = ColorDialog1.Color
                    CreatePic1.Panel169.BackColor = ColorDialog1.Color
                    CreatePic1.Panel170.BackColor = ColorDialog1.Color
                    CreatePic1.Panel171.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 37 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel163.BackColor = ColorDialog1.Color
                    CreatePic1.Panel164.BackColor = ColorDialog1.Color
                    CreatePic1.Panel165.BackColor = ColorDialog1.Color
                    CreatePic1.Panel166.BackColor = ColorDialog1.Color

                End If
            End If
            If PicClos.Text = 38 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel158.BackColor = ColorDialog1.Color
                    CreatePic1.Panel159.BackColor = ColorDialog1.Color
                    CreatePic1.Panel160.BackColor = ColorDialog1.Color
                    CreatePic1.Panel161.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frames 39 to 42 descend from Panel243 to Panel228 in steps of five; these are the
            ' highest panel numbers changed by this handler.
            If PicClos.Text = 39 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel243.BackColor = ColorDialog1.Color
                    CreatePic1.Panel244.BackColor = ColorDialog1.Color
                    CreatePic1.Panel245.BackColor = ColorDialog1.Color
                    CreatePic1.Panel246.BackColor = ColorDialog1.Color

                End If
            End If
            If PicClos.Text = 40 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel238.BackColor = ColorDialog1.Color
                    CreatePic1.Panel239.BackColor = ColorDialog1.Color
                    CreatePic1.Panel240.BackColor = ColorDialog1.Color
                    CreatePic1.Panel241.BackColor = ColorDialog1.Color

                End If
            End If
            If PicClos.Text = 41 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel233.BackColor = ColorDialog1.Color
                    CreatePic1.Panel234.BackColor = ColorDialog1.Color
                    CreatePic1.Panel235.BackColor = ColorDialog1.Color
                    CreatePic1.Panel236.BackColor = ColorDialog1.Color

                End If
            End If
            If PicClos.Text = 42 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel228.BackColor = ColorDialog1.Color
                    CreatePic1.Panel229.BackColor = ColorDialog1.Color
                    CreatePic1.Panel230.BackColor = ColorDialog1.Color
                    CreatePic1.Panel231.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frame 43 is Panel188 to Panel191, a lone group between frame 35's Panel173 run and
            ' frames 46 and 47.
            If PicClos.Text = 43 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel188.BackColor = ColorDialog1.Color
                    CreatePic1.Panel189.BackColor = ColorDialog1.Color
                    CreatePic1.Panel190.BackColor = ColorDialog1.Color
                    CreatePic1.Panel191.BackColor = ColorDialog1.Color

                End If
            End If
            ' Frames 44 and 45 take Panel218 and Panel213, stepping down by five just below frame
            ' 50's Panel223 group.
            If PicClos.Text = 44 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.Panel218.BackColor = ColorDialog1.Color
                    CreatePic1.Panel219.BackColor = ColorDialog1.Color
                    CreatePic1.Panel220.BackColor = ColorDialog1.Color
                    CreatePic1.Panel221.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 45 Then
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel213.BackColor = ColorDialog1.Color
                    CreatePic1.Panel214.BackColor = ColorDialog1.Color
                    CreatePic1.Panel215.BackColor = ColorDialog1.Color
                    CreatePic1.Panel216.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frames 46 and 47 start at Panel198 and Panel193, again down by five, just below
            ' frame 18's Panel203 group.
            If PicClos.Text = 46 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel198.BackColor = ColorDialog1.Color
                    CreatePic1.Panel199.BackColor = ColorDialog1.Color
                    CreatePic1.Panel200.BackColor = ColorDialog1.Color
                    CreatePic1.Panel201.BackColor = ColorDialog1.Color
                End If
            End If
            If PicClos.Text = 47 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel193.BackColor = ColorDialog1.Color
                    CreatePic1.Panel194.BackColor = ColorDialog1.Color
                    CreatePic1.Panel195.BackColor = ColorDialog1.Color
                    CreatePic1.Panel196.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 48 starts at Panel178 and frame 49 at Panel183, so here the panels rise by
            ' five, opposite to the nearby runs; swapping the two would recolour the wrong frames.
            If PicClos.Text = 48 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel178.BackColor = ColorDialog1.Color
                    CreatePic1.Panel179.BackColor = ColorDialog1.Color
                    CreatePic1.Panel180.BackColor = ColorDialog1.Color
                    CreatePic1.Panel181.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 49's group falls between frame 48's group and frame 43's Panel188 group, which
            ' closes the gap between frame 35's run and frame 43.
            If PicClos.Text = 49 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else

                    CreatePic1.Panel183.BackColor = ColorDialog1.Color
                    CreatePic1.Panel184.BackColor = ColorDialog1.Color
                    CreatePic1.Panel185.BackColor = ColorDialog1.Color
                    CreatePic1.Panel186.BackColor = ColorDialog1.Color
                End If
            End If
            ' Frame 50 is the last test, and after it control reaches the end of the Try whether
            ' or not any earlier block matched; its Panel223 group sits between frame 42's
            ' Panel228 and frame 44's Panel218.
            If PicClos.Text = 50 Then

                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    ' Even on this final frame, cancelling still resets the shared dialog, so the
                    ' next click for any frame opens at the default colour.
                    ColorDialog1.Reset()
                Else

                    ' The panels change only on this path; after these four assignments the
                    ' handler ends, and the chosen colour remains in ColorDialog1 as the starting
                    ' colour for the next frame.
                    CreatePic1.Panel223.BackColor = ColorDialog1.Color
                    CreatePic1.Panel224.BackColor = ColorDialog1.Color
                    CreatePic1.Panel225.BackColor = ColorDialog1.Color
                    CreatePic1.Panel226.BackColor = ColorDialog1.Color
                End If
            End If

            'Chandeliers Error handeling
        Catch
        End Try
    End Sub

End Class

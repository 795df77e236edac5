' Handles hover and mouse-move events for picture boxes DjPicbox5 to DjPicbox8 on the CPlayer
' form, plus the CheckedChanged handlers that pair each frame's grow and shrink checkboxes. A
' hover grows or shrinks a box in 5-pixel steps, combining the box's own
' picsizemovPos/picsizemovNeg boxes with four shared width and height boxes. The shared boxes act
' only on the frame whose number is typed in PicEnlrgSel. A mouse move either resizes the box so
' its bottom-right corner follows the pointer, or drags the box around; the choice depends on its
' grow checkbox and PictureFrameSizer.MainPicRbtn. Resizing reads the field _mouseDown and
' dragging reads mPrevPos, and all four boxes use the same two fields.
Imports AxWMPLib
Imports AxShockwaveFlashObjects
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raised when the pointer rests over DjPicbox5; WinForms raises MouseHover once per entry into
    ''' the control, so each adjustment below is applied once per hover rather than continuously.
    ''' </summary>
    Private Sub DjPicbox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DjPicbox5.MouseHover
        ' Any exception is caught and dropped, so size changes made before the failing step stay
        ' in place and nothing is reported.
        Try
            ' The frame's own grow and shrink boxes change both sides at once; with the grow box
            ' checked, a 100×80 box becomes 105×85.
            If picsizemovPos5.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox5.Width += 5
                DjPicbox5.Height += 5
            End If
            ' Tested independently of the grow box, so both steps would cancel if both were
            ' checked; the pairing handlers at the end of this file clear one of frame 5's boxes
            ' whenever the other becomes checked.
            If picsizemovNeg5.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox5.Width -= 5
                DjPicbox5.Height -= 5
            End If
            ' The shared width and height boxes stack with the frame's own boxes. With
            ' picsizemovPos5 and PicsFrmsEnlWidth1 checked and "5" entered, a 100×80 box becomes
            ' 110×85 in one hover.
            If PicsFrmsEnlWidth1.CheckState = Windows.Forms.CheckState.Checked Then
                ' Text is compared with numbers, so VB converts it to a number for each
                ' comparison, and Or evaluates both sides. Non-numeric text gets the message
                ' before any conversion. Values from 1 up to but not including 9 pass, so 8.5
                ' passes this test yet matches no frame, while 5.0 counts as frame 5.
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    ' Each of the four shared boxes repeats this check, so invalid text with all
                    ' four boxes checked shows this message four times in a single hover.
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 5 Then
                    DjPicbox5.Width += 5
                End If
            End If
            ' Width shrink for the selected frame; if PicsFrmsEnlWidth1 is also checked, the +5
            ' and −5 width steps cancel.
            If PicsFrmsRdWidth2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 5 Then
                    DjPicbox5.Width -= 5
                End If
            End If
            ' Height counterpart of the two width steps above, with the same range check;
            ' PicsFrmsEnlHeight1 and PicsFrmsRdHeight2 cancel each other when both are checked.
            If PicsFrmsEnlHeight1.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 5 Then
                    DjPicbox5.Height += 5
                End If
            End If
            If PicsFrmsRdHeight2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 5 Then
                    DjPicbox5.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Chooses between resize and drag on every move event, so changing the checkbox or the radio
    ''' button takes effect on the next pointer movement.
    ''' </summary>
    Private Sub DjPicbox5_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DjPicbox5.MouseMove
        Try
            ' Only the grow box, not the shrink box, selects resize mode. Or evaluates both sides,
            ' so PictureFrameSizer.MainPicRbtn is read on every move even when the checkbox is
            ' already checked.
            If picsizemovPos5.CheckState = Windows.Forms.CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                ' Resizing depends on the field _mouseDown rather than on e.Button, unlike the
                ' drag branch below. The same field is read by all four MouseMove handlers in this
                ' file.
                If (_mouseDown = True) Then
                    ' e.X is measured from the picture box's left side, so the right edge follows
                    ' the pointer while Left stays fixed; a pointer at X 150 gives a width of 150.
                    DjPicbox5.Width = (e.X)
                Else
                    ' Within 3 pixels of the right edge the cursor becomes VSplit; for a width of
                    ' 200 that means any X of 197 or more.
                    If (e.X >= DjPicbox5.Width - 3) Then
                        DjPicbox5.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        DjPicbox5.Cursor = Me.Cursor
                    End If
                End If


                ' Height is set in the same event after width, so a pointer at (150, 90) gives a
                ' 150×90 box with its top-left corner unchanged.
                If (_mouseDown = True) Then
                    DjPicbox5.Height = (e.Y)
                Else
                    ' Runs after the width check, so in the bottom-right corner HSplit replaces
                    ' VSplit. The ElseIf restores the form's cursor only when the pointer is away
                    ' from both edges, so VSplit stays along the right edge.
                    If (e.Y >= DjPicbox5.Height - 3) Then
                        DjPicbox5.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf (e.X < DjPicbox5.Width - 3) Then
                        DjPicbox5.Cursor = Me.Cursor
                    End If
                End If

            Else
                ' Drag mode: the offset from the grab point mPrevPos to the current pointer, both
                ' measured relative to the picture box.
                Dim deltaPoint As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If (e.Button = Windows.Forms.MouseButtons.Left) Then
                    ' Moving the box by the offset brings the pointer back to the grab point in
                    ' box coordinates, which is why the next line leaves mPrevPos unchanged. For
                    ' example, grab (10,10) and pointer (15,12) give offset (5,2); the box moves 5
                    ' right and 2 down, and mPrevPos = (15,12) − (5,2) = (10,10).
                    DjPicbox5.Location += deltaPoint
                    mPrevPos = (e.Location - deltaPoint)
                Else
                    ' With no left button pressed, the grab point follows the pointer, so a drag
                    ' starts from the last position seen before the button went down.
                    mPrevPos = (e.Location)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as DjPicbox5_MouseHover, applied to DjPicbox6 and frame number 6, in the same
    ''' order: own boxes first, then width, then height.
    ''' </summary>
    Private Sub DjPicbox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DjPicbox6.MouseHover
        Try
            ' Uses picsizemovPos6 and picsizemovNeg6, not frame 5's boxes, so each frame's grow
            ' and shrink state is separate.
            If picsizemovPos6.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox6.Width += 5
                DjPicbox6.Height += 5
            End If
            If picsizemovNeg6.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox6.Width -= 5
                DjPicbox6.Height -= 5
            End If
            If PicsFrmsEnlWidth1.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 6 Then
                    DjPicbox6.Width += 5
                End If
            End If
            If PicsFrmsRdWidth2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 6 Then
                    DjPicbox6.Width -= 5
                End If
            End If
            If PicsFrmsEnlHeight1.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 6 Then
                    DjPicbox6.Height += 5
                End If
            End If
            ' Last of the four shared steps; with every box checked and "6" entered, the width and
            ' height steps cancel in pairs, leaving only the own-box change.
            If PicsFrmsRdHeight2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 6 Then
                    DjPicbox6.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same two modes as DjPicbox5_MouseMove, with picsizemovPos6 or MainPicRbtn selecting resize.
    ''' </summary>
    Private Sub DjPicbox6_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DjPicbox6.MouseMove
        Try
            If picsizemovPos6.CheckState = Windows.Forms.CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                ' Because _mouseDown is shared, a held state left over from another box also
                ' resizes this box as soon as the pointer moves over it.
                If (_mouseDown = True) Then
                    DjPicbox6.Width = (e.X)
                Else
                    If (e.X >= DjPicbox6.Width - 3) Then
                        DjPicbox6.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        DjPicbox6.Cursor = Me.Cursor
                    End If
                End If


                If (_mouseDown = True) Then
                    DjPicbox6.Height = (e.Y)
                Else
                    If (e.Y >= DjPicbox6.Height - 3) Then
                        DjPicbox6.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf (e.X < DjPicbox6.Width - 3) Then
                        DjPicbox6.Cursor = Me.Cursor
                    End If
                End If

            Else
                ' mPrevPos is shared by all four boxes, so the first move over DjPicbox6 without
                ' the left button resets it to the pointer before any drag begins.
                Dim deltaPoint As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If (e.Button = Windows.Forms.MouseButtons.Left) Then
                    DjPicbox6.Location += deltaPoint
                    mPrevPos = (e.Location - deltaPoint)
                Else
                    mPrevPos = (e.Location)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Frame 7 version of the hover rules; the number compared below is 7.
    ''' </summary>
    Private Sub DjPicbox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DjPicbox7.MouseHover
        Try
            ' Grow and shrink here change width and height together, 5 pixels each per hover.
            If picsizemovPos7.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox7.Width += 5
                DjPicbox7.Height += 5
            End If
            If picsizemovNeg7.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox7.Width -= 5
                DjPicbox7.Height -= 5
            End If
            If PicsFrmsEnlWidth1.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 7 Then
                    DjPicbox7.Width += 5
                End If
            End If
            If PicsFrmsRdWidth2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 7 Then
                    DjPicbox7.Width -= 5
                End If
            End If
            If PicsFrmsEnlHeight1.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 7 Then
                    DjPicbox7.Height += 5
                End If
            End If
            If PicsFrmsRdHeight2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 7 Then
                    DjPicbox7.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Frame 7 version of the resize-or-drag handler, with picsizemovPos7 selecting resize.
    ''' </summary>
    Private Sub DjPicbox7_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DjPicbox7.MouseMove
        Try
            If picsizemovPos7.CheckState = Windows.Forms.CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                If (_mouseDown = True) Then
                    DjPicbox7.Width = (e.X)
                Else
                    If (e.X >= DjPicbox7.Width - 3) Then
                        DjPicbox7.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        DjPicbox7.Cursor = Me.Cursor
                    End If
                End If


                If (_mouseDown = True) Then
                    DjPicbox7.Height = (e.Y)
                Else
                    ' Bottom-edge check for DjPicbox7; it overrides the right-edge cursor in the
                    ' corner, as for frame 5.
                    If (e.Y >= DjPicbox7.Height - 3) Then
                        DjPicbox7.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf (e.X < DjPicbox7.Width - 3) Then
                        DjPicbox7.Cursor = Me.Cursor
                    End If
                End If

            Else
                Dim deltaPoint As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If (e.Button = Windows.Forms.MouseButtons.Left) Then
                    ' Point plus Size shifts Location by the offset; the assignment after it keeps
                    ' the grab point fixed.
                    DjPicbox7.Location += deltaPoint
                    mPrevPos = (e.Location - deltaPoint)
                Else
                    mPrevPos = (e.Location)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Frame 8 version of the hover rules; the number compared below is 8, the top of the accepted
    ''' range.
    ''' </summary>
    Private Sub DjPicbox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DjPicbox8.MouseHover
        Try
            ' Own grow step for DjPicbox8, applied before any shared width or height step.
            If picsizemovPos8.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox8.Width += 5
                DjPicbox8.Height += 5
            End If
            If picsizemovNeg8.CheckState = Windows.Forms.CheckState.Checked Then
                DjPicbox8.Width -= 5
                DjPicbox8.Height -= 5
            End If
            If PicsFrmsEnlWidth1.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 8 Then
                    DjPicbox8.Width += 5
                End If
            End If
            If PicsFrmsRdWidth2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 8 Then
                    DjPicbox8.Width -= 5
                End If
            End If
            If PicsFrmsEnlHeight1.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 8 Then
                    DjPicbox8.Height += 5
                End If
            End If
            If PicsFrmsRdHeight2.CheckState = Windows.Forms.CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 8 Then
                    DjPicbox8.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Frame 8 version of the resize-or-drag handler, with picsizemovPos8 selecting resize.
    ''' </summary>
    Private Sub DjPicbox8_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DjPicbox8.MouseMove
        Try
            If picsizemovPos8.CheckState = Windows.Forms.CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                If (_mouseDown = True) Then
                    DjPicbox8.Width = (e.X)
                Else
                    If (e.X >= DjPicbox8.Width - 3) Then
                        DjPicbox8.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        DjPicbox8.Cursor = Me.Cursor
                    End If
                End If


                ' While _mouseDown holds, a pointer at (60, 40) makes DjPicbox8 60×40, with its
                ' position unchanged.
                If (_mouseDown = True) Then
                    DjPicbox8.Height = (e.Y)
                Else
                    If (e.Y >= DjPicbox8.Height - 3) Then
                        DjPicbox8.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf (e.X < DjPicbox8.Width - 3) Then
                        DjPicbox8.Cursor = Me.Cursor
                    End If
                End If

            Else
                Dim deltaPoint As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If (e.Button = Windows.Forms.MouseButtons.Left) Then
                    ' Dragging requires the left button in e.Button; other buttons only update the
                    ' grab point in the Else branch.
                    DjPicbox8.Location += deltaPoint
                    mPrevPos = (e.Location - deltaPoint)
                Else
                    mPrevPos = (e.Location)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keeps frame 1's pair from both being checked: checking shrink clears grow. Clearing
    ''' picsizemovPos1 raises its own CheckedChanged, but that handler acts only on Checked, so the
    ''' change stops there without a loop.
    ''' </summary>
    Private Sub picsizemovNeg1_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg1.CheckedChanged
        Try
            If picsizemovNeg1.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos1.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pairing for frame 2: checking picsizemovNeg2 clears picsizemovPos2.
    ''' </summary>
    Private Sub picsizemovNeg2_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg2.CheckedChanged
        Try
            If picsizemovNeg2.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos2.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pairing for frame 3.
    ''' </summary>
    Private Sub picsizemovNeg3_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg3.CheckedChanged
        Try
            If picsizemovNeg3.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos3.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pairing for frame 4.
    ''' </summary>
    Private Sub picsizemovNeg4_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg4.CheckedChanged
        Try
            If picsizemovNeg4.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos4.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Together with picsizemovPos5_CheckedChanged, checking either of frame 5's boxes clears the
    ''' other, so a DjPicbox5 hover grows or shrinks but not both.
    ''' </summary>
    Private Sub picsizemovNeg5_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg5.CheckedChanged
        Try
            ' Clearing picsizemovPos5 also takes DjPicbox5_MouseMove out of resize mode unless
            ' MainPicRbtn is checked.
            If picsizemovNeg5.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos5.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Frame 6 pairing; clearing picsizemovPos6 likewise makes DjPicbox6 drag instead of resize
    ''' unless MainPicRbtn is checked.
    ''' </summary>
    Private Sub picsizemovNeg6_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg6.CheckedChanged
        Try
            If picsizemovNeg6.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos6.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Frame 7 pairing; it works with picsizemovPos7_CheckedChanged just below.
    ''' </summary>
    Private Sub picsizemovNeg7_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg7.CheckedChanged
        Try
            If picsizemovNeg7.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos7.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Frame 8 pairing: checking shrink clears picsizemovPos8, which also switches DjPicbox8's
    ''' mouse-move handler to drag mode unless MainPicRbtn is checked.
    ''' </summary>
    Private Sub picsizemovNeg8_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovNeg8.CheckedChanged
        Try
            If picsizemovNeg8.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovPos8.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of picsizemovNeg7_CheckedChanged: checking grow clears shrink. The resulting
    ''' Unchecked event on picsizemovNeg7 returns without action.
    ''' </summary>
    Private Sub picsizemovPos7_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos7.CheckedChanged
        Try
            If picsizemovPos7.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovNeg7.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror handler for frame 1: checking grow clears picsizemovNeg1.
    ''' </summary>
    Private Sub picsizemovPos1_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos1.CheckedChanged
        Try
            If picsizemovPos1.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovNeg1.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror handler for frame 2.
    ''' </summary>
    Private Sub picsizemovPos2_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos2.CheckedChanged
        Try
            If picsizemovPos2.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovNeg2.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror handler for frame 3.
    ''' </summary>
    Private Sub picsizemovPos3_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos3.CheckedChanged
        Try
            If picsizemovPos3.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovNeg3.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror handler for frame 4.
    ''' </summary>
    Private Sub picsizemovPos4_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos4.CheckedChanged
        Try
            If picsizemovPos4.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovNeg4.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror handler for frame 5; checking picsizemovPos5 also puts DjPicbox5_MouseMove into
    ''' resize mode.
    ''' </summary>
    Private Sub picsizemovPos5_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos5.CheckedChanged
        Try
            If picsizemovPos5.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovNeg5.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror handler for frame 6; checking picsizemovPos6 also puts DjPicbox6_MouseMove into
    ''' resize mode.
    ''' </summary>
    Private Sub picsizemovPos6_CheckedChanged(sender As Object, e As EventArgs) Handles picsizemovPos6.CheckedChanged
        Try
            If picsizemovPos6.CheckState = Windows.Forms.CheckState.Checked Then
                picsizemovNeg6.CheckState = Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

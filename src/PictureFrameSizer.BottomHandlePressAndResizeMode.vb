' Starts Timer4 when the mouse is pressed on FrameBottomChange, but only after the number typed
' for the selected mode passes a range check. It also keeps ResizeIFrameInc and ResizeIFrameReduc
' from both being checked at once. The press handler reads which mode radio button is checked,
' then the matching text box (PicOption2 for the players viewer, PicOption for the other numbered
' modes). It then either shows a bilingual range message or starts the timer. The two
' CheckedChanged handlers reach each other through the events they raise when one clears the
' other.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each mode block is a separate If rather than ElseIf, so every checked mode is tested in turn
    ''' on one press. Calling Start on a timer that is already running leaves it running, so more
    ''' than one passing block still gives one running timer.
    ''' </summary>
    Private Sub FrameBottomChange_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FrameBottomChange.MouseDown
        ' Any exception raised in the blocks below is caught and dropped, so the handler ends with
        ' no message and no further timer start.
        Try
            ' The control and flash modes start the timer with no number check.
            If MainControlRbtn.Checked = True Then
                Timer4.Start()
            End If

            If FlashPicRbtn.Checked = True Then
                Timer4.Start()
            End If

            ' In playlist mode the checks below start the timer only for the whole numbers 1 to 8.
            ' A value that passes the range test but is not whole, such as 3.5 (3.5 >= 1 and 3.5 <
            ' 9), matches none of the equality tests, so nothing starts and no message shows.
            If MainPlayListsRbtn.Checked = True Then
                ' Comparing the Text string with an Integer converts the text to Double. Empty or
                ' non-numeric text gets the range message too.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    ' Chr(13) puts the English and Spanish lines on separate lines inside the one
                    ' message box.
                    MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' Each equality compares the text, converted to Double, with a whole number.
                    ' All eight branches do the same thing, so the net effect is to start Timer4
                    ' for any whole value from 1 to 8.
                    If PicOption.Text = 1 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Start()
                    End If
                End If
            End If

            ' Players viewer mode reads PicOption2 instead of PicOption, with the same 1 to 8 rule
            ' and the same silent case for non-whole values.
            If MainPlayersViewRbtn.Checked = True Then
                If Not IsNumeric(PicOption2.Text) OrElse (PicOption2.Text < 1 Or PicOption2.Text >= 9) Then
                    MsgBox("Enter Players Viewer from: 1 - 8" & Chr(13) & "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption2.Text = 1 Then
                        Timer4.Start()
                    End If
                    If PicOption2.Text = 2 Then
                        Timer4.Start()
                    End If
                    If PicOption2.Text = 3 Then
                        Timer4.Start()
                    End If
                    If PicOption2.Text = 4 Then
                        Timer4.Start()
                    End If
                    If PicOption2.Text = 5 Then
                        Timer4.Start()
                    End If
                    If PicOption2.Text = 6 Then
                        Timer4.Start()
                    End If
                    If PicOption2.Text = 7 Then
                        Timer4.Start()
                    End If
                    If PicOption2.Text = 8 Then
                        Timer4.Start()
                    End If
                End If
            End If

            ' The main and external picture modes share PicOption with playlist mode, so one typed
            ' number is checked against whichever of these modes is checked.
            If MainPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & Chr(13) & "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Start()
                    End If
                End If
            End If

            If ExtPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & Chr(13) & "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Start()
                    End If
                End If
            End If

            ' Pop-out mode doubles the range, so the upper bound is 17: 16 passes and starts the
            ' timer, while 17 gets the 1 - 16 message.
            If PopOutPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then
                    MsgBox("Enter Picture Frame from: 1 - 16" & Chr(13) & "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 9 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 10 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 11 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 12 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 13 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 14 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 15 Then
                        Timer4.Start()
                    End If
                    If PicOption.Text = 16 Then
                        Timer4.Start()
                    End If
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking this option clears ResizeIFrameReduc, which raises that control's CheckedChanged.
    ''' That handler takes its Else branch and sets itself False again, which is no change and
    ''' raises nothing more, so the pair settles with at most one checked.
    ''' </summary>
    Private Sub ResizeIFrameInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResizeIFrameInc.CheckedChanged
        Try
            If ResizeIFrameInc.Checked = True Then
                Me.ResizeIFrameReduc.Checked = False
            Else
                ' Setting Checked to False when it is already False changes nothing and raises no
                ' further event. Both options may therefore be left unchecked.
                Me.ResizeIFrameInc.Checked = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors the handler above: checking reduce clears increase, and the cascaded event on
    ''' ResizeIFrameInc stops after one step for the same reason.
    ''' </summary>
    Private Sub ResizeIFrameReduc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResizeIFrameReduc.CheckedChanged
        Try
            If ResizeIFrameReduc.Checked = True Then
                ResizeIFrameInc.Checked = False
            Else
                ' The same no-change assignment as in the increase handler, so unchecking reduce
                ' by hand leaves both options clear.
                ResizeIFrameReduc.Checked = False
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

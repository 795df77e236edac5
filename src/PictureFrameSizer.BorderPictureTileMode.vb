' Sets the background image layout to Tile on the four panels of one or more frame windows when
' PicStyle4 is clicked. The number typed in PicOptionColor is checked first; it must be at least 1
' and below 17, or a two-language message is shown and nothing changes. When AllSimultaneousFrmClr
' is checked, every visible window among CreatePic1 to CreatePic9, PLAYLISTCOLOR and CreatePic11
' to CreatePic16 is changed and the number is not used again. Otherwise the number picks a single
' window, which is changed only if it is visible. Option Compare Text affects only text-to-text
' comparisons, and the tests here compare the text with number literals.
Option Compare Text
Imports System.Drawing.Color

Imports WMPLib
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    'sub en los radiobutonos se podia checkear simultaneamente los colores de las plantillas
    Private Sub PicStyle4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicStyle4.Click
        ' Everything below, including both early exits, runs inside this Try. The Catch further
        ' down is empty, so any exception ends the handler with no message. Panels already set to
        ' Tile before the error keep that layout, and the remaining windows are left unchanged.
        Try
            ' Text is converted to a number for these comparisons; text that is empty or not a
            ' number gets the message too. The range check runs before either mode, so even the
            ' all-windows mode needs a valid number first.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' Chr(13) is a carriage return, so the English and Spanish versions of the prompt
                ' appear on separate lines of the message box. MsgBoxStyle.Information shows only
                ' an OK button, so the user's reply is not read.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                ' Leaving here, before either branch runs, means no panel on any window has been
                ' touched when the input is rejected.
                Exit Sub
            End If
            ' Only the Checked state selects the all-windows branch. An Unchecked or Indeterminate
            ' box falls through to the single-window Else branch.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then 'me escoje solo un estilo pero lo aplica a todos los forms abiertos
                ' Each window is tested on its own, and a hidden one is skipped without stopping
                ' the others. For example, with only CreatePic1 and CreatePic3 shown, those two
                ' are tiled and the other blocks do nothing.
                If CreatePic1.Visible Then
                    ' Tile repeats the panel's existing BackgroundImage at its own size across the
                    ' panel instead of stretching, zooming or centring it. This handler assigns no
                    ' image, so a panel with no background image shows no visible change.
                    CreatePic1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic1.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic1.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                ' The order of the blocks does not matter for the result. Each block sets the same
                ' single property on a different window, so no step relies on another one before
                ' it.
                If CreatePic2.Visible Then
                    CreatePic2.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic2.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic2.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic2.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic3.Visible Then
                    CreatePic3.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic3.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic3.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic3.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic4.Visible Then
                    CreatePic4.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic4.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic4.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic4.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                ' Every window handled here exposes the same four panel members, Panel1 to Panel4.
                ' All four are set, so a window's frame edges end up with one matching layout.
                If CreatePic5.Visible Then
                    CreatePic5.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic5.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic5.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic5.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic6.Visible Then
                    CreatePic6.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic6.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic6.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic6.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic7.Visible Then
                    CreatePic7.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic7.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic7.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic7.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic8.Visible Then
                    CreatePic8.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic8.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic8.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic8.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic9.Visible Then
                    CreatePic9.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic9.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic9.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic9.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                ' PLAYLISTCOLOR takes tenth place in this sequence, and no CreatePic10 is
                ' referenced. The same window is picked by the number 10 in the single-window
                ' branch.
                If PLAYLISTCOLOR.Visible Then
                    PLAYLISTCOLOR.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    PLAYLISTCOLOR.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    PLAYLISTCOLOR.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    PLAYLISTCOLOR.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                ' Numbering goes back to the CreatePic names here, so the all-windows branch
                ' covers sixteen windows in total: nine, then PLAYLISTCOLOR, then six more.
                If CreatePic11.Visible Then
                    CreatePic11.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic11.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic11.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic11.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic12.Visible Then
                    CreatePic12.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic12.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic12.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic12.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic13.Visible Then
                    CreatePic13.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic13.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic13.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic13.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic14.Visible Then
                    CreatePic14.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic14.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic14.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic14.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                If CreatePic15.Visible Then
                    CreatePic15.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic15.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic15.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic15.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
                ' This is the last window in the all-windows branch. After it, control skips the
                ' whole Else part and reaches the end of the Try.
                If CreatePic16.Visible Then
                    CreatePic16.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic16.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic16.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    CreatePic16.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                End If
            Else
                ' Applies the same bounds and the same two-language message as the guard at the
                ' top of the handler, before the number is matched to a window.
                If PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17 Then
                    MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                    Exit Sub
                End If
                ' Each comparison converts the text to a number again, so "01" or "1.0" also
                ' select CreatePic1. These are separate If blocks rather than ElseIf, so all
                ' sixteen tests run every time, but at most one can match a given value.
                If PicOptionColor.Text = 1 Then
                    ' A window that is not visible is left unchanged, and no message tells the
                    ' user that the chosen number had no effect.
                    If CreatePic1.Visible = True Then
                        CreatePic1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic1.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic1.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                ' Numbers 2 to 9 follow the same pattern, each selecting the CreatePic window with
                ' the matching suffix.
                If PicOptionColor.Text = 2 Then
                    If CreatePic2.Visible = True Then
                        CreatePic2.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic2.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic2.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic2.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 3 Then
                    If CreatePic3.Visible = True Then
                        CreatePic3.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic3.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic3.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic3.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 4 Then
                    If CreatePic4.Visible = True Then
                        CreatePic4.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic4.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic4.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic4.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 5 Then
                    If CreatePic5.Visible = True Then
                        CreatePic5.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic5.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic5.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic5.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 6 Then
                    If CreatePic6.Visible = True Then
                        CreatePic6.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic6.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic6.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic6.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                ' Worked case: typing "07" passes the guard as 7, fails the tests for 1 to 6,
                ' matches here, and tiles CreatePic7 if it is shown. The tests for 8 to 16 then
                ' run and fail.
                If PicOptionColor.Text = 7 Then
                    If CreatePic7.Visible = True Then
                        CreatePic7.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic7.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic7.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic7.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 8 Then
                    If CreatePic8.Visible = True Then
                        CreatePic8.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic8.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic8.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic8.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 9 Then
                    If CreatePic9.Visible = True Then
                        CreatePic9.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic9.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic9.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic9.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                ' The only number whose window does not carry the CreatePic name. Typing 10
                ' changes PLAYLISTCOLOR's four panels in exactly the same way as the other
                ' windows.
                If PicOptionColor.Text = 10 Then
                    If PLAYLISTCOLOR.Visible = True Then
                        PLAYLISTCOLOR.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        PLAYLISTCOLOR.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        PLAYLISTCOLOR.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        PLAYLISTCOLOR.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                ' From 11 on, the number again matches the suffix of the CreatePic window it
                ' selects.
                If PicOptionColor.Text = 11 Then
                    If CreatePic11.Visible = True Then
                        CreatePic11.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic11.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic11.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic11.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 12 Then
                    If CreatePic12.Visible = True Then
                        CreatePic12.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic12.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic12.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic12.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 13 Then
                    If CreatePic13.Visible = True Then
                        CreatePic13.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic13.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic13.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic13.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 14 Then
                    If CreatePic14.Visible = True Then
                        CreatePic14.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic14.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic14.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic14.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                If PicOptionColor.Text = 15 Then
                    If CreatePic15.Visible = True Then
                        CreatePic15.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic15.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic15.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic15.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
                ' 16 is the highest number accepted. The guard rejects 17 and above, so this block
                ' sets the upper limit of the single-window branch.
                If PicOptionColor.Text = 16 Then
                    If CreatePic16.Visible = True Then
                        CreatePic16.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic16.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        CreatePic16.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                        ' After the last panel is set, the handler ends; no layout is stored
                        ' anywhere else. A window opened or shown later keeps whatever layout it
                        ' already had until this handler runs again.
                        CreatePic16.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                    End If
                End If
            End If
        Catch
            'TO CATCH ANY ERROR if that the case
        End Try
    End Sub
End Class

' Centers the background images of the four panels inside one or more picture frames when
' PicStyle2 is clicked. The frame number typed into PicOptionColor is checked first against the
' range 1 to 16. The AllSimultaneousFrmClr check box then decides whether every visible frame
' changes or only the one with that number. The sixteen frames are CreatePic1 through CreatePic9,
' PLAYLISTCOLOR in slot 10, and CreatePic11 through CreatePic16, each reached through its Panel1
' to Panel4. Hidden frames are skipped in both paths, and any exception ends the handler without a
' message. Text comparison mode makes string comparisons case-insensitive, but every comparison
' here converts the text to a number first.
Option Compare Text
Imports System.Drawing.Drawing2D
Partial Public Class PictureFrameSizer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Uses nothing from sender or e, so the result depends only on the typed text, the check box
	''' state and each frame's Visible flag at the moment of the click.
	''' </summary>
	Private Sub PicStyle2_Click(sender As System.Object, e As System.EventArgs) Handles PicStyle2.Click
		' The Catch has no body, so an exception raised while setting a layout stops the remaining
		' assignments but keeps those already made. For example, a failure at frame 7 in the
		' all-frames path leaves frames 1 to 6 centered and frames 8 to 16 unchanged.
		Try
			' The text is converted to a number for these comparisons. Empty or non-numeric text
			' gets the range message too, and the click changes no layout. Decimals such as 2.5
			' pass this range test.
			If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
				' Chr(13) is a carriage return that puts the English and Spanish sentences on
				' separate lines of the message box.
				MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
				Exit Sub
			End If
			' With the box checked, the typed number only has to pass the range test and selects
			' nothing. Entering 5 still centers every visible frame from 1 to 16.
			If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
				' Each block tests Visible before touching the panels, so a hidden frame keeps its
				' current layout and does not pick up centering when it is shown later unless the
				' click is repeated.
				If CreatePic1.Visible Then
					' ImageLayout.Center draws the background image at its own size in the middle
					' of the panel, neither stretched nor tiled. All four panels of a frame
					' receive the same setting.
					CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic2.Visible Then
					CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic3.Visible Then
					CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic4.Visible Then
					CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				' The blocks run in slot order 1 to 16 and do not depend on one another, so their
				' order matters only for how far the changes get before an exception.
				If CreatePic5.Visible Then
					CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic6.Visible Then
					CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic7.Visible Then
					CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic8.Visible Then
					CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic9.Visible Then
					CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				' PLAYLISTCOLOR fills slot 10 here, matching the value 10 in the single-frame path
				' below.
				If PLAYLISTCOLOR.Visible Then
					PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Center
					PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Center
					PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Center
					PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic11.Visible Then
					CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic12.Visible Then
					CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic13.Visible Then
					CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic14.Visible Then
					CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				If CreatePic15.Visible Then
					CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
				' This is the last slot, and the upper bound of 16 in the range test matches it.
				If CreatePic16.Visible Then
					CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Center
					CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Center
					CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Center
					CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Center
				End If
			Else
				' This single-frame path repeats the range test with the same conversion rules. Empty
				' or non-numeric text never gets here, as the test above stops it.
				If PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17 Then
					' Like the first check, Exit Sub here returns before any frame is touched.
					MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
					Exit Sub
				End If
				' Every frame compares the text as a number, so " 1" or "01" selects frame 1.
				If PicOptionColor.Text = 1 Then
					' Only the frame whose number equals the text can change. If that frame is
					' hidden, the click changes nothing, and other visible frames are never
					' touched on this path.
					If CreatePic1.Visible Then
						CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				' These are separate If blocks rather than ElseIf, so all sixteen comparisons run
				' on every click. At most one can match, because the sixteen values are distinct.
				If PicOptionColor.Text = 2 Then
					If CreatePic2.Visible Then
						CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				' A decimal such as 2.5 equals neither 2 nor 3, so it falls through every branch,
				' and the click leaves all frames as they were.
				If PicOptionColor.Text = 3 Then
					If CreatePic3.Visible Then
						CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 4 Then
					If CreatePic4.Visible Then
						CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 5 Then
					If CreatePic5.Visible Then
						CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 6 Then
					If CreatePic6.Visible Then
						CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 7 Then
					If CreatePic7.Visible Then
						CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 8 Then
					If CreatePic8.Visible Then
						CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 9 Then
					If CreatePic9.Visible Then
						CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				' Value 10 maps to PLAYLISTCOLOR rather than a CreatePic10, keeping the same slot
				' order as the all-frames path.
				If PicOptionColor.Text = 10 Then
					If PLAYLISTCOLOR.Visible Then
						PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Center
						PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Center
						PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Center
						PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 11 Then
					If CreatePic11.Visible Then
						CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 12 Then
					If CreatePic12.Visible Then
						CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 13 Then
					If CreatePic13.Visible Then
						CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 14 Then
					If CreatePic14.Visible Then
						CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				If PicOptionColor.Text = 15 Then
					If CreatePic15.Visible Then
						CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
				' A value such as 16.5 is still below the limit of 17 and so passes the range
				' test, but it equals no branch and changes nothing. Adding a seventeenth frame
				' would need both range tests, both messages and a new block in each path.
				If PicOptionColor.Text = 16 Then
					If CreatePic16.Visible Then
						CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Center
						CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Center
						CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Center
						CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Center
					End If
				End If
			End If
		Catch
		End Try
	End Sub

End Class

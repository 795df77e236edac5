' Handlers for a Windows Forms player form. They keep the date/time function checkboxes in step,
' close and resize panels, accept files dropped onto a picture list, run substring and index
' searches over picture and song lists, and mute individual players. The search handlers share one
' pattern: clear the selection, scan every item without regard to case, leave the last match
' selected, then report the result in a two-language message box. The song searches on lists 2 to
' 8 all read InstSongBox and write to the same srchnum and SongTransits labels, so those labels
' show whichever search ran last. Every handler wraps its work in Try/Catch, and most catches are
' empty, so a failure stops the handler partway and keeps whatever it had already changed.
Option Compare Text

Partial Public Class CPlayer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Makes the date/time group the active function group by checking DateTimeFunctionsCheckBox
	''' and unchecking the song, photo and index groups before any timer test. Each date/time pair
	''' that has both boxes checked enables Timer98, and a single such pair is enough. A pair
	''' without both boxes only hides its own labels. Nothing in this handler ever disables Timer98.
	''' </summary>
	Public Sub DatechkActbox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatechkActbox1.CheckedChanged
		Try
			DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
			SongFunctionsCheckBox.CheckState = CheckState.Unchecked
			PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
			IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
			' The main time box follows the main date box. When the date box is cleared, the first
			' slot's function labels are hidden as well.
			If DatechkActbox1.CheckState = CheckState.Checked Then
				TimechkActivatebox1.CheckState = CheckState.Checked
			Else
				DatechkActbox1.CheckState = CheckState.Unchecked
				TimechkActivatebox1.CheckState = CheckState.Unchecked
				funtionlabel.Visible = False
				functionNum.Visible = False
				faLabel1.Visible = False
				mfLabel1.Visible = False
			End If
			' Because the time box was just set to match the date box, this test normally comes
			' down to whether DatechkActbox1 is checked.
			If TimechkActivatebox1.Checked = True And DatechkActbox1.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				funtionlabel.Visible = False
				functionNum.Visible = False
				faLabel1.Visible = False
				mfLabel1.Visible = False
			End If
			' The numbered TaDtChckBox/TaTmeChckBox pairs repeat one rule: both checked enables
			' Timer98, and otherwise that pair's labels are hidden. Pair 1 hides functionNum1 and
			' faLabel1 but not mfLabel1.
			If TaDtChckBox1.Checked = True And TaTmeChckBox1.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum1.Visible = False
				faLabel1.Visible = False
			End If
			If TaDtChckBox2.Checked = True And TaTmeChckBox2.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum2.Visible = False
				faLabel2.Visible = False
				mfLabel2.Visible = False
			End If
			If TaDtChckBox3.Checked = True And TaTmeChckBox3.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum3.Visible = False
				faLabel3.Visible = False
				mfLabel3.Visible = False
			End If
			' In this branch pair 4 hides functionNum5, and pair 5 below hides functionNum4.
			If TaDtChckBox4.Checked = True And TaTmeChckBox4.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum5.Visible = False
				faLabel4.Visible = False
				mfLabel4.Visible = False
			End If
			If TaDtChckBox5.Checked = True And TaTmeChckBox5.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum4.Visible = False
				faLabel5.Visible = False
				mfLabel5.Visible = False
			End If
			If TaDtChckBox6.Checked = True And TaTmeChckBox6.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum6.Visible = False
				faLabel6.Visible = False
				mfLabel6.Visible = False
			End If
			If TaDtChckBox7.Checked = True And TaTmeChckBox7.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum7.Visible = False
				faLabel7.Visible = False
				mfLabel7.Visible = False
			End If
			If TaDtChckBox8.Checked = True And TaTmeChckBox8.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum8.Visible = False
				faLabel8.Visible = False
				mfLabel8.Visible = False
			End If
			' Pairs 9 to 12 hide only their functionNum label and touch no fa or mf labels.
			If TaDtChckBox9.Checked = True And TaTmeChckBox9.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum9.Visible = False
			End If
			If TaDtChckBox10.Checked = True And TaTmeChckBox10.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum10.Visible = False
			End If

			If TaDtChckBox11.Checked = True And TaTmeChckBox11.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum11.Visible = False
			End If
			If TaDtChckBox12.Checked = True And TaTmeChckBox12.Checked = True Then
				If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
					Timer98.Enabled = True
				End If
			Else
				functionNum12.Visible = False
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Closing sets the panel to zero size as well as hiding it, so any code that shows it again
	''' must also give it a size.
	''' </summary>
	Public Sub SongFPanelClosebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SongFPanelClosebtn.Click
		Try
			SongFunctionPanel.Size = New System.Drawing.Size(0, 0)
			SongFunctionPanel.Visible = False
		Catch
		End Try
	End Sub

	''' <summary>
	''' Dropped files go into PictureListBox1, not into the PhotoFindListBox that raised the event.
	''' Each path becomes its own item, and duplicates are not checked. If the drop carries no file
	''' list, GetData returns Nothing and the loop throws, so the empty Catch leaves the list
	''' unchanged.
	''' </summary>
	Public Sub PhotoFindListBox_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles PhotoFindListBox.DragDrop
		Try
			Dim filePaths As String() = e.Data.GetData(DataFormats.FileDrop, True)
			Dim filePath As String
			For Each filePath In filePaths
				PictureListBox1.Items.Add(filePath)
			Next
		Catch
		End Try
	End Sub
	''' <summary>
	''' The drop is accepted only when a file list is present. Without this Effect, DragDrop would
	''' not be raised.
	''' </summary>
	Public Sub PhotoFindListBox_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles PhotoFindListBox.DragOver
		Try
			If e.Data.GetDataPresent(DataFormats.FileDrop) Then
				e.Effect = DragDropEffects.All
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Searches PictureListBox9 for items containing the text in InstPictBox and shows the selected
	''' path in PictureFound, the CreatePic1 picture box and InstantPicBox. Any exception, such as a
	''' failed item conversion, leads to the load-a-list message in the Catch.
	''' </summary>
	Public Sub PictureBox5_Click_6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picturesearchbtn1.Click
		Dim iName As String
		Dim i As Integer
		Try
			' The string "-1" is converted to an Integer, which clears any earlier selection so a
			' stale selection cannot be reported as a match.
			PictureListBox9.SelectedIndex = "-1"
			' The loop never stops early, so the last matching item stays selected. With items
			' "Beach", "Beach2" and "City" and the search "beach", index 0 and then index 1 are
			' selected, and the result is index 1.
			For i = 0 To PictureListBox9.Items.Count - 1
				iName = PictureListBox9.Items(i)
				' InStr returns the 1-based position of the search text, or 0 when it is absent.
				' An empty search text matches every item, so the last item is selected, yet the
				' message below still reports no match because the box is empty.
				If InStr(iName.ToLower, InstPictBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					PictureListBox9.SelectedIndex = i
				End If
				' These assignments run on every pass, not only on a match, so after the loop they
				' reflect the final selection. When nothing matched, they receive Nothing.
				PictureFound.Text = PictureListBox9.SelectedItem
				CreatePic1.CreatePictureBox1.ImageLocation = PictureListBox9.SelectedItem
				InstantPicBox.ImageLocation = PictureListBox9.SelectedItem
			Next
			' The message depends on whether the search box has text and the loop selected an
			' item.
			If InstPictBox.Text <> "" And PictureListBox9.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
			MsgBox("Check to see if you have loaded a Picture List." & Chr(13) & "Verificar si cargó un Listado de Fotografías." & Chr(13) _
			& Chr(13) & "Please insert the Picture name in the Picture Search Box option." & Chr(13) _
			& "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")
		End Try
	End Sub

	''' <summary>
	''' Jumps ChordsDJList1 to a typed 1-based position and copies that item into IndexTransitSaver
	''' and CurrentIndex2.
	''' </summary>
	Public Sub indexsearchbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexsearchbtn1.Click
		Try
			' Selecting index 0 first makes the following += land on an absolute position. On an
			' empty list this assignment throws, which leads to the no-match message.
			Me.ChordsDJList1.SelectedIndex = "0"
			' The index box is read as a 1-based position. Typing 5 gives 0 + 5 - 1 = 4, the fifth
			' item. Non-numeric, empty or out-of-range input throws, and the Catch shows the
			' no-match message.
			Me.ChordsDJList1.SelectedIndex += CInt(InstIndexBox.Text) - 1
			' Both labels receive the same item text.
			IndexTransitSaver.Text = Me.ChordsDJList1.SelectedItem
			CurrentIndex2.Text = Me.ChordsDJList1.SelectedItem
			If InstIndexBox.Text <> "" Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
			MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
		End Try
	End Sub

	Public Sub startplyerOption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startplyerOption.CheckedChanged
	End Sub
	Public Sub StartPlayer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartPlayer.CheckedChanged
	End Sub
	''' <summary>
	''' Expands the global functions panel to 868 by 195. It swaps GfUp for GFDown and
	''' GlobalFClosebtn for GlobConFClose, so one control of each pair is visible afterwards.
	''' </summary>
	Public Sub GfUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GfUp.Click
		Try
			GfUp.Visible = False
			GFDown.Visible = True
			GlobalFClosebtn.Visible = False
			GlobConFClose.Visible = True
			GlobalfunctionsPanel.Size = New System.Drawing.Size(868, 195)
		Catch
		End Try
	End Sub

	''' <summary>
	''' Only hides the panel and keeps its size, unlike the close handlers around it that also set
	''' their panel to zero size.
	''' </summary>
	Public Sub PictureBox5_Click_7(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PNClosebtn.Click
		Try
			PlayYourNAssigSndsPanel.Visible = False
		Catch
		End Try
	End Sub

	''' <summary>
	''' The panel is set to zero size before it is hidden, so code that shows it again must restore
	''' a size.
	''' </summary>
	Public Sub PictureBox5_Click_8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
		Try
			PlayYourNamePanel.Size = New System.Drawing.Size(0, 0)
			PlayYourNamePanel.Visible = False
		Catch
		End Try
	End Sub

	''' <summary>
	''' The same zero-size-then-hide close applies here to DesignSoundPanel.
	''' </summary>
	Public Sub PictureBox8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSPanelClosebtn.Click
		Try
			DesignSoundPanel.Size = New System.Drawing.Size(0, 0)
			DesignSoundPanel.Visible = False
		Catch
		End Try
	End Sub

	''' <summary>
	''' A CheckBox toggles its state before raising Click, so the handler reads the new state. Both
	''' Unchecked and Indeterminate leave cmplayer2 unmuted.
	''' </summary>
	Public Sub MuteCB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB2.Click
		Try
			If MuteCB2.CheckState = CheckState.Checked Then
				cmplayer2.settings.mute = True
			Else
				cmplayer2.settings.mute = False
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' This method has no Handles clause, so it runs only if it is attached to MuteCB3 elsewhere.
	''' </summary>
	Public Sub MuteCB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Try
			If MuteCB3.CheckState = CheckState.Checked Then
				cmplayer3.settings.mute = True
			Else
				cmplayer3.settings.mute = False
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Like MuteCB3_Click, it has no Handles clause and needs explicit wiring to respond to
	''' MuteCB4.
	''' </summary>
	Public Sub MuteCB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Try
			If MuteCB4.CheckState = CheckState.Checked Then
				cmplayer4.settings.mute = True
			Else
				cmplayer4.settings.mute = False
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The mute flag on cmplayer5 mirrors MuteCB5, and only a Checked state mutes.
	''' </summary>
	Public Sub MuteCB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB5.Click
		Try
			If MuteCB5.CheckState = CheckState.Checked Then
				cmplayer5.settings.mute = True
			Else
				cmplayer5.settings.mute = False
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The mute flag on cmplayer6 mirrors MuteCB6, and only a Checked state mutes.
	''' </summary>
	Public Sub MuteCB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB6.Click
		Try
			If MuteCB6.CheckState = CheckState.Checked Then
				cmplayer6.settings.mute = True
			Else
				cmplayer6.settings.mute = False
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The mute flag on cmplayer7 mirrors MuteCB7, and only a Checked state mutes.
	''' </summary>
	Public Sub MuteCB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB7.Click
		Try
			If MuteCB7.CheckState = CheckState.Checked Then
				cmplayer7.settings.mute = True
			Else
				cmplayer7.settings.mute = False
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The mute flag on cmplayer8 mirrors MuteCB8, and only a Checked state mutes.
	''' </summary>
	Public Sub MuteCB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB8.Click
		Try
			If MuteCB8.CheckState = CheckState.Checked Then
				cmplayer8.settings.mute = True
			Else
				cmplayer8.settings.mute = False
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Runs the same scan as the picture search over ChordsDJList2 using the shared InstSongBox
	''' text. Its Catch is empty, so an error ends the search silently with no message.
	''' </summary>
	Public Sub searchButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchButton2.Click
		Dim iName As String
		Dim i As Integer
		Try
			ChordsDJList2.SelectedIndex = "-1"
			For i = 0 To ChordsDJList2.Items.Count - 1
				iName = ChordsDJList2.Items(i)
				If InStr(iName.ToLower, InstSongBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					ChordsDJList2.SelectedIndex = i
				End If
				' Shows the selection as a 1-based number: a match at index 3 shows 4, and no
				' selection shows 0. It is rewritten on every pass, so it ends on the last match
				' or on 0.
				srchnum.Text = ChordsDJList2.SelectedIndex + 1
				SongTransits.Text = srchnum.Text
			Next
			' VB's And evaluates both sides, so both conditions are always checked before choosing
			' the message.
			If InstSongBox.Text <> "" And ChordsDJList2.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The same search runs over ChordsDJList3. Its number lands in the shared srchnum and
	''' SongTransits labels and replaces any earlier result.
	''' </summary>
	Public Sub searchButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchButton3.Click
		Dim iName As String
		Dim i As Integer
		Try
			ChordsDJList3.SelectedIndex = "-1"
			For i = 0 To ChordsDJList3.Items.Count - 1
				iName = ChordsDJList3.Items(i)
				If InStr(iName.ToLower, InstSongBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					ChordsDJList3.SelectedIndex = i
				End If
				srchnum.Text = ChordsDJList3.SelectedIndex + 1
				SongTransits.Text = srchnum.Text
			Next
			If InstSongBox.Text <> "" And ChordsDJList3.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The same search runs over ChordsDJList4. An empty InstSongBox selects the last item but
	''' still reports no match.
	''' </summary>
	Public Sub searchButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchButton4.Click
		Dim iName As String
		Dim i As Integer
		Try
			ChordsDJList4.SelectedIndex = "-1"
			For i = 0 To ChordsDJList4.Items.Count - 1
				iName = ChordsDJList4.Items(i)
				If InStr(iName.ToLower, InstSongBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					ChordsDJList4.SelectedIndex = i
				End If
				srchnum.Text = ChordsDJList4.SelectedIndex + 1
				SongTransits.Text = srchnum.Text
			Next
			If InstSongBox.Text <> "" And ChordsDJList4.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The same search runs over ChordsDJList5. The last matching item wins, and srchnum shows its
	''' index plus one.
	''' </summary>
	Public Sub searchButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchButton5.Click
		Dim iName As String
		Dim i As Integer
		Try
			ChordsDJList5.SelectedIndex = "-1"
			For i = 0 To ChordsDJList5.Items.Count - 1
				iName = ChordsDJList5.Items(i)
				If InStr(iName.ToLower, InstSongBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					ChordsDJList5.SelectedIndex = i
				End If
				srchnum.Text = ChordsDJList5.SelectedIndex + 1
				SongTransits.Text = srchnum.Text
			Next
			If InstSongBox.Text <> "" And ChordsDJList5.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The same search runs over ChordsDJList6. Errors while reading items are swallowed by the
	''' empty Catch.
	''' </summary>
	Public Sub searchButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchButton6.Click
		Dim iName As String
		Dim i As Integer
		Try
			ChordsDJList6.SelectedIndex = "-1"
			For i = 0 To ChordsDJList6.Items.Count - 1
				iName = ChordsDJList6.Items(i)
				If InStr(iName.ToLower, InstSongBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					ChordsDJList6.SelectedIndex = i
				End If
				srchnum.Text = ChordsDJList6.SelectedIndex + 1
				SongTransits.Text = srchnum.Text
			Next
			If InstSongBox.Text <> "" And ChordsDJList6.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The same search runs over ChordsDJList7, sharing the InstSongBox input with the other song
	''' lists.
	''' </summary>
	Public Sub searchButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchButton7.Click
		Dim iName As String
		Dim i As Integer
		Try
			ChordsDJList7.SelectedIndex = "-1"
			For i = 0 To ChordsDJList7.Items.Count - 1
				iName = ChordsDJList7.Items(i)
				If InStr(iName.ToLower, InstSongBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					ChordsDJList7.SelectedIndex = i
				End If
				srchnum.Text = ChordsDJList7.SelectedIndex + 1
				SongTransits.Text = srchnum.Text
			Next
			If InstSongBox.Text <> "" And ChordsDJList7.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' The same search runs over ChordsDJList8. An empty list skips the loop, leaves no selection
	''' and gives the no-match message.
	''' </summary>
	Public Sub searchButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchButton8.Click
		Dim iName As String
		Dim i As Integer
		Try
			ChordsDJList8.SelectedIndex = "-1"
			For i = 0 To ChordsDJList8.Items.Count - 1
				iName = ChordsDJList8.Items(i)
				If InStr(iName.ToLower, InstSongBox.Text.ToLower, CompareMethod.Text) <> 0 Then
					ChordsDJList8.SelectedIndex = i
				End If
				srchnum.Text = ChordsDJList8.SelectedIndex + 1
				SongTransits.Text = srchnum.Text
			Next
			If InstSongBox.Text <> "" And ChordsDJList8.SelectedIndex <> -1 Then
				MsgBox("Your search has been Found." & Chr(13) & "Su búsqueda ha sido encontrado.", MsgBoxStyle.Information, "Pelnelia")
			Else
				MsgBox("No Match Found. Please Try Another Selection." & Chr(13) & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
			End If
		Catch
		End Try
	End Sub
End Class

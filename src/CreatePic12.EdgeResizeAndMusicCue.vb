' Lets the user resize this form by dragging with the mouse, and cue a playlist selection by
' double-clicking. Pressing Panel1 starts Timer2, which on each tick sets the width of this form
' and of CreatePic5 to the cursor's screen X minus the form's left edge. Pressing Panel2 with
' PopOutPicRbtn checked does the same for height through Timer3. sync and sync2 store the
' positions those ticks read, and releasing a panel stops its timer. Both panels also run Timer4
' while pressed when either ResizeIFrame option is checked. Option Compare Text makes this file's
' string comparisons, including InStr, ignore case.
Option Compare Text

Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs two independent steps: plays the coded slide when Programming, PictureCollage4 and
    ''' TAtextOptInput4 are all set, then, if MusicCue is checked, searches playlist 4. Any
    ''' exception in either step is swallowed.
    ''' </summary>
    Private Sub Panel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try
            'cue music
            If CPlayer.Programming.CheckState = CheckState.Checked AndAlso CPlayer.PictureCollage4.CheckState = CheckState.Checked AndAlso CPlayer.TAtextOptInput4.Text <> "" Then
                CPlayer.TactCodePlay4() 'plays coded slide
            End If
            '---------------------------------------------------------------------
            If PictureFrameSizer.MusicCue.Checked Then
                Try
                    ' Only a Yes answer goes on to the search; No leaves the playlist untouched.
                    If MessageBox.Show("This action will cue on your Video Sound Design Center." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        ' SelQty4.Text is converted to a number for this comparison, so
                        ' non-numeric text throws and the Catch below ends the cue with no
                        ' message. Fewer than two selections shows the notice instead.
                        If CPlayer.SelQty4.Text >= 2 Then
                            Dim userInput As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                            If userInput = "" Then Exit Sub
                            CPlayer.search.Text = userInput.ToString 'cue specific selection
                            ' The upper bound is Count - 1, so the loop visits each index once; an
                            ' empty list skips the loop and leaves found False.
                            Dim totalItems As Integer = CPlayer.CreateListBox4.Items.Count - 1
                            Dim FoundItem As String
                            Dim found As Boolean = False
                            For i As Integer = 0 To totalItems
                                FoundItem = CPlayer.CreateListBox4.Items.Item(i)
                                ' InStr returns the match position, so any nonzero position counts
                                ' as found. An empty entry would match every item, so a cancelled
                                ' input box ends the cue above.
                                If InStr(FoundItem.ToLower, CPlayer.search.Text.ToLower) Then
                                    ' Later matches overwrite earlier ones, so the last matching
                                    ' item is kept. Item i itself is selected, so with duplicate
                                    ' names the matching copy is selected.
                                    CPlayer.CreateListBox4.SelectedIndex = i
                                    found = True
                                End If
                                ' Written on every pass, so after the loop it holds the 1-based
                                ' position of the last match; before any match it reflects
                                ' whatever was selected earlier.
                                CPlayer.srchnum.Text = CPlayer.CreateListBox4.SelectedIndex + 1
                            Next i
                            ' With no match, the selection and srchnum stay as the loop left them.
                            If Not found Then Exit Sub
                            Try
                                ' Moves the selection back one from the match, except at the first
                                ' item, where it stays at 0. Example: a match at index 4 gives
                                ' srchnum 5, reaches the Else branch and selects index 3; a match
                                ' at index 0 gives srchnum 1 and selects 0.
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox4.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox4.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox4.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox4.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox4.SelectedIndex = (CPlayer.CreateListBox4.SelectedIndex - 1)
                                End If
                            Catch
                            End Try
                        Else
                            ' Shown when fewer than two selections are in the playlist.
                            MsgBox("Enter Selections to the Playlist 4." & vbCr & vbCr & "Entrar Selecciones al Listado 4.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub


    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            ' sync runs in this same handler, before Timer2 can tick, so the first tick uses this
            ' press's cursor and form positions rather than values left from an earlier drag.
            Timer2.Start()
            sync() 'resize pic and frame using mouse
            ' Both options start the same Timer4; with both checked, Start is just called twice on
            ' one timer.
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()       'add,subtract from screen width from CreatePicture5!
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()       'add,subtract from screen width from CreatePicture5!
            End If
        Catch
        End Try
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            ' Stopping first means no later tick resizes the form; the sync after it only
            ' refreshes the stored positions.
            Timer2.Stop()
            sync() 'resize pic and frame using mouse
            Timer4.Stop()       'add,subtract from screen width from CreatePicture5!
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stores the form's left edge and the cursor's X, both in screen coordinates, for Timer2_Tick
    ''' to subtract.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X      ' start X
            clx = Cursor.Position.X  'cursor X
        Catch
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' The width uses positions saved by the previous sync, so the form trails the cursor
            ' by one tick. Example: left edge at 100 and cursor at 600 give width 500, putting the
            ' right edge under the cursor.
            Me.Width = (clx - alx)
            sync() 'resize pic and frame using mouse
            ' Uses the freshly synced positions, so CreatePic5 can be one tick ahead of this
            ' form's width.
            CreatePic5.Width = (clx - alx) 'resize topframe
        Catch
        End Try
    End Sub
    '-------
    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        ' Same slide play and case-insensitive playlist cue as the Panel1 double-click handler; a
        ' change to one handler needs the same change in the other.
        Try
            'cue music
            If CPlayer.Programming.CheckState = CheckState.Checked AndAlso CPlayer.PictureCollage4.CheckState = CheckState.Checked AndAlso CPlayer.TAtextOptInput4.Text <> "" Then
                CPlayer.TactCodePlay4() 'plays coded slide
            End If
            '---------------------------------------------------------------------
            If PictureFrameSizer.MusicCue.Checked Then
                Try
                    If MessageBox.Show("This action will cue on your Video Sound Design Center." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        If CPlayer.SelQty4.Text >= 2 Then
                            Dim userInput As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                            If userInput = "" Then Exit Sub
                            CPlayer.search.Text = userInput.ToString 'cue specific selection
                            Dim totalItems As Integer = CPlayer.CreateListBox4.Items.Count - 1
                            Dim FoundItem As String
                            Dim found As Boolean = False
                            For i As Integer = 0 To totalItems
                                FoundItem = CPlayer.CreateListBox4.Items.Item(i)
                                If InStr(FoundItem.ToLower, CPlayer.search.Text.ToLower) Then
                                    CPlayer.CreateListBox4.SelectedIndex = i
                                    found = True
                                End If
                                ' Ends as the last match's 1-based position, which the branches
                                ' below turn into the index before it.
                                CPlayer.srchnum.Text = CPlayer.CreateListBox4.SelectedIndex + 1
                            Next i
                            If Not found Then Exit Sub
                            Try
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox4.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox4.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox4.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox4.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox4.SelectedIndex = (CPlayer.CreateListBox4.SelectedIndex - 1)
                                End If
                            Catch
                            End Try
                        Else
                            MsgBox("Enter Selections to the Playlist 4." & vbCr & vbCr & "Entrar Selecciones al Listado 4.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            ' Height dragging runs only in pop-out mode; a Panel2 press without it can still start
            ' Timer4.
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Start()
                sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()       'add,subtract from screen width from CreatePicture5!
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()       'add,subtract from screen width from CreatePicture5!
            End If
        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' Stopped unconditionally, so releasing ends the height drag even if the pop-out
            ' option was unchecked during the press.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                sync2()
            End If
            Try
                Timer4.Stop()       'add,subtract from screen width from CreatePicture5!
            Catch
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Vertical counterpart of sync: saves the form's top edge and the cursor's Y for Timer3_Tick.
    ''' </summary>
    Private Sub sync2()
        Try
            alxH = Me.Location.Y      ' start Y
            clxh = Cursor.Position.Y  'cursor Y
        Catch
        End Try
    End Sub

    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Height is cursor Y minus the form's top, so the bottom edge follows the cursor.
            ' Example: top at 50 and cursor at 450 give height 400.
            Me.Height = (clxh - alxH)
            sync2()
            ' Set after sync2, so CreatePic5 uses the newer cursor position and can be one tick
            ' ahead of this form.
            CreatePic5.Height = (clxh - alxH) 'resize topframe
        Catch
        End Try
    End Sub
    '-------
End Class

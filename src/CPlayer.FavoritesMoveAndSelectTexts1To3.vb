Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves each of the 26 favourite labels to a new random spot on every tick. Any exception is
    ''' swallowed, so a failure part-way leaves the remaining labels where they were.
    ''' </summary>
    Private Sub Timer373_Tick(sender As Object, e As EventArgs) Handles Timer373.Tick
        Try

            ' Set on every tick, so every wait after the first tick is 5000 ms, whatever interval
            ' the timer started with.
            Timer373.Interval = 5000

            Dim a As Integer
            Dim b As Integer
            Dim c As Integer
            Dim d As Integer
            Dim f As Integer
            Dim g As Integer


            ' Only rand and rand2 are drawn from below. The other four instances are created but
            ' never read.
            Dim rand As New Random(Guid.NewGuid().GetHashCode())
            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
            Dim rand3 As New Random(Guid.NewGuid().GetHashCode())
            Dim rand4 As New Random(Guid.NewGuid().GetHashCode())
            Dim rand5 As New Random(Guid.NewGuid().GetHashCode())
            Dim rand6 As New Random(Guid.NewGuid().GetHashCode())

            ' Next(0, 900) returns 0 to 899, because the upper bound is exclusive.
            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            ' Each coordinate is two draws added and one subtracted, so X and Y can each run from
            ' -899 to 1798. For example, a=100, c=200 and f=50 give X=250, while a=0, c=0 and
            ' f=899 give X=-899. A label can therefore land partly or fully outside the form.
            favoriteS1.Location = New Point((a + c) - f, (b - d) + g)



            ' Fresh values are drawn before each label, so no two labels share the same set of
            ' draws within one tick.
            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            ' The letters are mixed differently for each label. The range stays -899 to 1798 on
            ' both axes, because it is always two added and one subtracted.
            favoriteS2.Location = New Point((b + a) - f, (b - d) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS3.Location = New Point((a + c) - d, (b - f) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS4.Location = New Point((a + c) - g, (b - d) + f)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS5.Location = New Point((d + c) - f, (b - a) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS6.Location = New Point((f + d) - c, (b - a) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS7.Location = New Point((g + c) - f, (b - d) + a)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            ' The same letter pattern as favoriteS7, but the values were redrawn just above, so
            ' the two labels still get different positions.
            favoriteS8.Location = New Point((g + c) - f, (b - d) + a)
            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS9.Location = New Point((a + c) - f, (b - d) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS10.Location = New Point((d + c) - f, (b - a) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS11.Location = New Point((a + b) - f, (c - d) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS12.Location = New Point((a + c) - f, (b - d) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS13.Location = New Point((c + a) - d, (b - f) + g)


            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS14.Location = New Point((f + d) - c, (b - a) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS15.Location = New Point((g + a) - d, (b - f) + c)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS16.Location = New Point((c + g) - d, (b - f) + a)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS17.Location = New Point((d + a) - c, (b - f) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS18.Location = New Point((g + a) - c, (b - f) + d)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS19.Location = New Point((a + b) - d, (c - f) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS20.Location = New Point((c + d) - f, (a - b) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS21.Location = New Point((b + c) - d, (a - f) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS22.Location = New Point((f + g) - d, (b - c) + a)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS23.Location = New Point((c + a) - f, (b - d) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS24.Location = New Point((c + b) - d, (a - f) + g)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            favoriteS25.Location = New Point((g + f) - d, (a - c) + b)

            a = rand.Next(0, 900)      'random puntos
            b = rand2.Next(0, 900)     'random puntos2
            c = rand.Next(0, 900)      'random puntos3
            d = rand2.Next(0, 900)     'random puntos4
            f = rand.Next(0, 900)      'random puntos5
            g = rand2.Next(0, 900)     'random puntos6

            ' favoriteS26 is the last label moved. Anything placed after it would be skipped if an
            ' earlier line threw.
            favoriteS26.Location = New Point((f + c) - d, (a - g) + b)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Restores the PlayerControl window to its normal size. Errors are ignored, so a click that
    ''' fails has no visible effect.
    ''' </summary>
    Private Sub SelectionsColNorm_Click(sender As Object, e As EventArgs) Handles SelectionsColNorm.Click
        Try
            PlayerControl.WindowState = FormWindowState.Normal
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Minimises the PlayerControl window. As with the restore button, any exception is swallowed.
    ''' </summary>
    Private Sub SelectionsColMin_Click(sender As Object, e As EventArgs) Handles SelectionsColMin.Click
        Try
            PlayerControl.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub

    'sets up the label that triggers the event to add this element to the chosen player's list box 
    ' the event is triggered ny double clicking the element with the mouse
    Private Sub ASelectText_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ASelectText.MouseDoubleClick
        Try
            ' Nothing is added unless StartSelectionsRoutine on PlayerControl is checked. Each
            ' SelectPlayer box then decides independently, so one double-click can add the same
            ' text to several lists.
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' Items.Add does not check for duplicates, so every double-click appends
                    ' another copy.
                    ChordsDJList1.Items.Add(ASelectText.Text)
                    ' SelectedIndex is an Integer, and "-1" and "0" are converted from strings
                    ' under implicit conversion. Index 0 is always valid here, because an item was
                    ' just added. An existing selection is left alone; only a list with nothing
                    ' selected gets its first item selected.
                    If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(ASelectText.Text)
                    If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"

                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(ASelectText.Text)
                    If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"

                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(ASelectText.Text)
                    If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"

                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(ASelectText.Text)
                    If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"

                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(ASelectText.Text)
                    If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"

                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(ASelectText.Text)
                    If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"

                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(ASelectText.Text)
                    If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is gated by SelectionsCollageChk on this form, not by StartSelectionsRoutine. The entry
    ''' comes from My.Settings.soundsel1, not from the label's text, so changing that setting
    ''' changes what this label adds.
    ''' </summary>
    Private Sub favoriteS1_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles favoriteS1.MouseDoubleClick
        Try
            ' When the box is unchecked, the double-click does nothing at all, including the hide
            ' step below.
            If SelectionsCollageChk.CheckState = CheckState.Checked Then

                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ' Unlike the ASelectText handlers, this handler never sets SelectedIndex, so a
                    ' list that had nothing selected stays unselected after the add.
                    ChordsDJList1.Items.Add(My.Settings.soundsel1)
                End If

                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(My.Settings.soundsel1)
                End If

                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(My.Settings.soundsel1)
                End If

                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(My.Settings.soundsel1)
                End If

                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(My.Settings.soundsel1)
                End If

                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(My.Settings.soundsel1)
                End If

                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(My.Settings.soundsel1)
                End If

                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(My.Settings.soundsel1)
                End If

                ' The main player list is a separate target from the eight DJ lists and can be
                ' chosen alongside them.
                If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                    MainListBox1.Items.Add(My.Settings.soundsel1)
                End If

                ' The Screener copy is only updated when MonitorMainPlayer is checked and Screener
                ' is currently visible. A hidden Screener misses the entry, and it is not added
                ' later.
                If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                    If Screener.Visible = True Then
                        Screener.MainListBox1.Items.Add(My.Settings.soundsel1)
                    End If
                End If

                ' Hiding happens only after all the adds. If an add throws, the label stays
                ' visible. Once hidden, the label can no longer be double-clicked, and the tick
                ' above still moves it but does not show it again.
                If HideSelecAfter.CheckState = CheckState.Checked Then favoriteS1.Visible = False

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This follows the same rules as the ASelectText handler and adds its own entry:
    ''' ASelectText2.Text, to each checked DJ list.
    ''' </summary>
    Private Sub ASelectText2_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ASelectText2.MouseDoubleClick
        Try
            'sets up the label that triggers the event to add this 
            'element to the chosen player's list box 
            ' the event is triggered ny double clicking the element with the mouse
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                ' This repeats the check just made, so the inner block runs under exactly the same
                ' condition.
                If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                    If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                        ChordsDJList1.Items.Add(ASelectText2.Text)
                        ' The same selection rule as above applies: index 0 is set only when
                        ' nothing is selected, and only after the add guarantees at least one
                        ' item.
                        If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                    End If
                    If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                        ChordsDJList2.Items.Add(ASelectText2.Text)
                        If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"
                    End If
                    If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                        ChordsDJList3.Items.Add(ASelectText2.Text)
                        If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"
                    End If
                    If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                        ChordsDJList4.Items.Add(ASelectText2.Text)
                        If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
                    End If
                    If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                        ChordsDJList5.Items.Add(ASelectText2.Text)
                        If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"
                    End If
                    If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                        ChordsDJList6.Items.Add(ASelectText2.Text)
                        If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"
                    End If
                    If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                        ChordsDJList7.Items.Add(ASelectText2.Text)
                        If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"
                    End If
                    If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                        ChordsDJList8.Items.Add(ASelectText2.Text)
                        If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same rules as the ASelectText handler and adds ASelectText3.Text to each
    ''' checked DJ list. The main player list and Screener are never touched here.
    ''' </summary>
    Private Sub ASelectText3_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ASelectText3.MouseDoubleClick
        Try
            'sets up the label that triggers the event to add this element to the chosen player's list box 
            ' the event is triggered ny double clicking the element with the mouse
            If PlayerControl.StartSelectionsRoutine.CheckState = CheckState.Checked Then
                If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Items.Add(ASelectText3.Text)
                    ' The first item is selected only when the list had no selection. A list that
                    ' already had a selection keeps it.
                    If ChordsDJList1.SelectedIndex = "-1" Then ChordsDJList1.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                    ChordsDJList2.Items.Add(ASelectText3.Text)
                    If ChordsDJList2.SelectedIndex = "-1" Then ChordsDJList2.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                    ChordsDJList3.Items.Add(ASelectText3.Text)
                    If ChordsDJList3.SelectedIndex = "-1" Then ChordsDJList3.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                    ChordsDJList4.Items.Add(ASelectText3.Text)
                    If ChordsDJList4.SelectedIndex = "-1" Then ChordsDJList4.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                    ChordsDJList5.Items.Add(ASelectText3.Text)
                    If ChordsDJList5.SelectedIndex = "-1" Then ChordsDJList5.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                    ChordsDJList6.Items.Add(ASelectText3.Text)
                    If ChordsDJList6.SelectedIndex = "-1" Then ChordsDJList6.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                    ChordsDJList7.Items.Add(ASelectText3.Text)
                    If ChordsDJList7.SelectedIndex = "-1" Then ChordsDJList7.SelectedIndex = "0"
                End If
                If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                    ChordsDJList8.Items.Add(ASelectText3.Text)
                    If ChordsDJList8.SelectedIndex = "-1" Then ChordsDJList8.SelectedIndex = "0"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

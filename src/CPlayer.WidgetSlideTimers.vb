' Event handlers on the player form for eight widget slots and eight front-picture slots. Each
' widget slot N (1 to 8) ties a checkbox WidgSelectN to a list WidgListBoxN, an item-count box
' WidgCountN, a seconds box widgtmeN, a move counter TimesWidgMovedN and one timer, Timer307 for
' slot 1 through Timer314 for slot 8. On each tick, the slot's timer moves the list selection
' either to a random item or to the next item, and resets its interval from the seconds box. The
' random mode (WidgSelectRndmChk) and the wrap-around mode (WidgSelectRepeat) are shared by all
' eight slots. WidgActivation enables or clears all eight checkboxes, and RemoveAllSelected
' empties the lists of the checked slots; the remaining handlers show picture boxes and fill in
' default timings.
Option Compare Text
Option Explicit On

Imports AxWMPLib
Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on both checking and unchecking. Checking shows Screener.Widget8 and starts Timer314;
    ''' unchecking hides the widget and stops the timer. Any exception is swallowed.
    ''' </summary>
    Private Sub WidgSelect8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgSelect8.CheckedChanged
        Try
            ' An empty seconds box is filled with 12 before the timer starts. Without it, CInt("")
            ' in Timer314_Tick would throw, and the general Catch there would stop the timer and
            ' show the message on the first tick.
            If widgtme8.Text = "" Then
                widgtme8.Text = "12"
                If WidgSelect8.CheckState = CheckState.Checked Then
                    Screener.Widget8.Visible = True
                    Timer314.Start()
                Else
                    Screener.Widget8.Visible = False
                    Timer314.Stop()
                End If

            Else
                ' This branch is the same as the one above, but leaves a seconds box that is
                ' already filled unchanged.
                If WidgSelect8.CheckState = CheckState.Checked Then
                    Screener.Widget8.Visible = True
                    Timer314.Start()
                Else
                    Screener.Widget8.Visible = False
                    Timer314.Stop()
                End If

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides the web-and-pictures panel; a failure while doing so is ignored.
    ''' </summary>
    Private Sub WidgClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgClose.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Advances slot 1's list on each tick. The slot's position is kept only in
    ''' WidgListBox1.SelectedIndex. Running past the end of the list, or an index outside the list,
    ''' raises ArgumentOutOfRangeException, and the filtered Catch below either wraps to the first
    ''' item or stops the timer.
    ''' </summary>
    Private Sub Timer307_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer307.Tick
        Try
              ' When slot 1 is unchecked, the tick does nothing, and this handler does not stop
              ' the timer.
              If WidgSelect1.CheckState = CheckState.Checked Then
                  If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                      ' The new interval applies from the next tick onward, so edits to widgtme1
                      ' take effect one tick late. For example, "12" gives 12000 ms. Text that is
                      ' not a number, or a time below 1 s, throws here, and the last Catch stops the
                      ' timer and says so.
                      Timer307.Interval = (CInt(widgtme1.Text) * 1000)
                      ' A new generator is seeded from a fresh GUID's hash on every tick, so the
                      ' picks do not repeat the same sequence from tick to tick.
                      Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                      Dim RandomNumber As Integer
                      ' WidgCount1.Text is converted implicitly, and the upper bound is exclusive.
                      ' A count of 5 picks 0 to 4. If the count is larger than the list, the index
                      ' can fall outside it, and the Catch below handles that. A count of 0 gives
                      ' 0, which fails on an empty list.
                      RandomNumber = RandomClass.Next(0, WidgCount1.Text)
                      WidgListBox1.SelectedIndex = RandomNumber
                      ' The string plus 1 is numeric addition, so "3" becomes 4. The counter only
                      ' rises when the selection above succeeded, because an exception skips this
                      ' line.
                      TimesWidgMoved1.Text = TimesWidgMoved1.Text + 1
                  Else
                      Timer307.Interval = (CInt(widgtme1.Text) * 1000)
                      ' A selection of -1 (nothing selected) becomes 0, the first item. On the
                      ' last item of a four-item list, 3 + 1 = 4 is out of range and throws.
                      WidgListBox1.SelectedIndex = WidgListBox1.SelectedIndex + 1
                      TimesWidgMoved1.Text = TimesWidgMoved1.Text + 1
                  End If
              End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme1.Text) > 0
            Try
                ' The count text is compared as a number. When it is 0 (an empty list), the timer
                ' is neither stopped nor restarted, so it keeps ticking and failing silently.
                If WidgCount1.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then
                        ' Wraps to the first item and refreshes WidgCount1 from the real item
                        ' count. This repairs a stale count that sent a random pick out of range.
                        WidgListBox1.SelectedIndex = CInt("0")
                        WidgCount1.Text = WidgListBox1.Items.Count
                        ' The timer is already running at this point, so Start only leaves it
                        ' enabled.
                        Timer307.Start()
                    Else
                        ' Without repeat, the slot stops after its last item and stays on it.
                        Timer307.Stop()
                    End If
                End If
            Catch

            End Try

        Catch ex As Exception
            ' This handles every other failure, such as a non-numeric seconds box. The timer stops
            ' until it is started again, and the warning is shown in English and Spanish.
            Timer307.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' This is the same tick logic as Timer307_Tick, using slot 2's checkbox, list, count, seconds
    ''' and counter. Only the random and repeat checkboxes are shared with the other slots.
    ''' </summary>
    Private Sub Timer308_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer308.Tick
        Try
              If WidgSelect2.CheckState = CheckState.Checked Then
                  If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                      Timer308.Interval = (CInt(widgtme2.Text) * 1000)
                      Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                      Dim RandomNumber As Integer
                      RandomNumber = RandomClass.Next(0, WidgCount2.Text)
                      WidgListBox2.SelectedIndex = RandomNumber
                      TimesWidgMoved2.Text = TimesWidgMoved2.Text + 1
                  Else
                      Timer308.Interval = (CInt(widgtme2.Text) * 1000)
                      WidgListBox2.SelectedIndex = WidgListBox2.SelectedIndex + 1
                      TimesWidgMoved2.Text = TimesWidgMoved2.Text + 1
                  End If
              End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme2.Text) > 0
            Try
                If WidgCount2.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then

                        ' CInt("0") is just index 0, so repeat always restarts from the first item
                        ' rather than from a random one.
                        WidgListBox2.SelectedIndex = CInt("0")
                        WidgCount2.Text = WidgListBox2.Items.Count
                        Timer308.Start()
                    Else
                        Timer308.Stop()
                    End If
                End If
            Catch

            End Try
        Catch ex As Exception
            Timer308.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3's copy of the tick logic, driven by Timer309.
    ''' </summary>
    Private Sub Timer309_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer309.Tick
        Try
            If WidgSelect3.CheckState = CheckState.Checked Then
                If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                    Timer309.Interval = (CInt(widgtme3.Text) * 1000)
                    Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                    Dim RandomNumber As Integer
                    RandomNumber = RandomClass.Next(0, WidgCount3.Text)
                    WidgListBox3.SelectedIndex = RandomNumber
                    TimesWidgMoved3.Text = TimesWidgMoved3.Text + 1
                Else
                    Timer309.Interval = (CInt(widgtme3.Text) * 1000)
                    WidgListBox3.SelectedIndex = WidgListBox3.SelectedIndex + 1
                    TimesWidgMoved3.Text = TimesWidgMoved3.Text + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme3.Text) > 0
            Try
                If WidgCount3.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then

                        WidgListBox3.SelectedIndex = CInt("0")
                        WidgCount3.Text = WidgListBox3.Items.Count
                        Timer309.Start()
                    Else
                        Timer309.Stop()
                    End If
                End If
            Catch

            End Try
        Catch ex As Exception
            Timer309.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Slot 4's copy of the tick logic, driven by Timer310.
    ''' </summary>
    Private Sub Timer310_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer310.Tick
        Try
            If WidgSelect4.CheckState = CheckState.Checked Then
                If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                    Timer310.Interval = (CInt(widgtme4.Text) * 1000)
                    Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                    Dim RandomNumber As Integer
                    RandomNumber = RandomClass.Next(0, WidgCount4.Text)
                    WidgListBox4.SelectedIndex = RandomNumber
                    TimesWidgMoved4.Text = TimesWidgMoved4.Text + 1
                Else
                    Timer310.Interval = (CInt(widgtme4.Text) * 1000)
                    WidgListBox4.SelectedIndex = WidgListBox4.SelectedIndex + 1
                    TimesWidgMoved4.Text = TimesWidgMoved4.Text + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme4.Text) > 0
            Try
                If WidgCount4.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then
                        WidgListBox4.SelectedIndex = CInt("0")
                        WidgCount4.Text = WidgListBox4.Items.Count
                        Timer310.Start()
                    Else
                        Timer310.Stop()
                    End If
                End If
            Catch

            End Try
        Catch ex As Exception
            Timer310.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5's copy of the tick logic, driven by Timer311.
    ''' </summary>
    Private Sub Timer311_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer311.Tick
        Try
            If WidgSelect5.CheckState = CheckState.Checked Then
                If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                    Timer311.Interval = (CInt(widgtme5.Text) * 1000)
                    Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                    Dim RandomNumber As Integer
                    RandomNumber = RandomClass.Next(0, WidgCount5.Text)
                    WidgListBox5.SelectedIndex = RandomNumber
                    TimesWidgMoved5.Text = TimesWidgMoved5.Text + 1
                Else
                    Timer311.Interval = (CInt(widgtme5.Text) * 1000)
                    WidgListBox5.SelectedIndex = WidgListBox5.SelectedIndex + 1
                    TimesWidgMoved5.Text = TimesWidgMoved5.Text + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme5.Text) > 0
            Try
                If WidgCount5.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then

                        WidgListBox5.SelectedIndex = CInt("0")
                        WidgCount5.Text = WidgListBox5.Items.Count
                        Timer311.Start()
                    Else
                        Timer311.Stop()
                    End If
                End If
            Catch

            End Try
        Catch ex As Exception
            Timer311.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6's copy of the tick logic, driven by Timer312.
    ''' </summary>
    Private Sub Timer312_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer312.Tick
        Try
            If WidgSelect6.CheckState = CheckState.Checked Then
                If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                    Timer312.Interval = (CInt(widgtme6.Text) * 1000)
                    Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                    Dim RandomNumber As Integer
                    RandomNumber = RandomClass.Next(0, WidgCount6.Text)
                    WidgListBox6.SelectedIndex = RandomNumber
                    TimesWidgMoved6.Text = TimesWidgMoved6.Text + 1
                Else
                    Timer312.Interval = (CInt(widgtme6.Text) * 1000)
                    WidgListBox6.SelectedIndex = WidgListBox6.SelectedIndex + 1
                    TimesWidgMoved6.Text = TimesWidgMoved6.Text + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme6.Text) > 0
            Try
                If WidgCount6.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then
                        WidgListBox6.SelectedIndex = CInt("0")
                        WidgCount6.Text = WidgListBox6.Items.Count
                        Timer312.Start()
                    Else
                        Timer312.Stop()
                    End If
                End If
            Catch

            End Try
        Catch ex As Exception
            Timer312.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Slot 7's copy of the tick logic, driven by Timer313.
    ''' </summary>
    Private Sub Timer313_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer313.Tick
        Try
            If WidgSelect7.CheckState = CheckState.Checked Then
                If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                    Timer313.Interval = (CInt(widgtme7.Text) * 1000)
                    Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                    Dim RandomNumber As Integer
                    RandomNumber = RandomClass.Next(0, WidgCount7.Text)
                    WidgListBox7.SelectedIndex = RandomNumber
                    TimesWidgMoved7.Text = TimesWidgMoved7.Text + 1
                Else
                    Timer313.Interval = (CInt(widgtme7.Text) * 1000)
                    WidgListBox7.SelectedIndex = WidgListBox7.SelectedIndex + 1
                    TimesWidgMoved7.Text = TimesWidgMoved7.Text + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme7.Text) > 0
            Try
                If WidgCount7.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then

                        WidgListBox7.SelectedIndex = CInt("0")
                        WidgCount7.Text = WidgListBox7.Items.Count
                        Timer313.Start()
                    Else
                        Timer313.Stop()
                    End If
                End If
            Catch

            End Try
        Catch ex As Exception
            Timer313.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Slot 8's copy of the tick logic. Timer314 is the timer that WidgSelect8_CheckedChanged
    ''' starts and stops together with Screener.Widget8. With the default seconds value of 12, the
    ''' interval is set to 12000 ms here.
    ''' </summary>
    Private Sub Timer314_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer314.Tick
        Try
            If WidgSelect8.CheckState = CheckState.Checked Then
                If WidgSelectRndmChk.CheckState = CheckState.Checked Then
                    Timer314.Interval = (CInt(widgtme8.Text) * 1000)
                    Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                    Dim RandomNumber As Integer
                    RandomNumber = RandomClass.Next(0, WidgCount8.Text)
                    WidgListBox8.SelectedIndex = RandomNumber
                    TimesWidgMoved8.Text = TimesWidgMoved8.Text + 1
                Else
                    Timer314.Interval = (CInt(widgtme8.Text) * 1000)
                    WidgListBox8.SelectedIndex = WidgListBox8.SelectedIndex + 1
                    TimesWidgMoved8.Text = TimesWidgMoved8.Text + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(widgtme8.Text) > 0
            Try
                If WidgCount8.Text > 0 Then
                    If WidgSelectRepeat.CheckState = CheckState.Checked Then
                        WidgListBox8.SelectedIndex = CInt("0")
                        WidgCount8.Text = WidgListBox8.Items.Count
                        Timer314.Start()
                    Else
                        Timer314.Stop()
                    End If
                End If
            Catch

            End Try
        Catch ex As Exception
            Timer314.Stop()
            MsgBox("Enter the widget time in seconds." & vbCr & vbCr & "Entre el tiempo del widget en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Acts as a master switch for the eight slot checkboxes. Turning it on only enables them and
    ''' checks none. Turning it off first clears every checkbox, then disables it.
    ''' </summary>
    Private Sub WidgActivation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidgActivation.CheckedChanged
        Try
            If WidgActivation.CheckState = CheckState.Checked Then
                WidgSelect1.Enabled = True
                WidgSelect2.Enabled = True
                WidgSelect3.Enabled = True
                WidgSelect4.Enabled = True
                WidgSelect5.Enabled = True
                WidgSelect6.Enabled = True
                WidgSelect7.Enabled = True
                WidgSelect8.Enabled = True
            Else
                ' Each uncheck raises that checkbox's CheckedChanged event. For slot 8, that runs
                ' WidgSelect8_CheckedChanged, which hides Screener.Widget8 and stops Timer314, and
                ' fills an empty seconds box with 12.
                WidgSelect1.CheckState = CheckState.Unchecked
                WidgSelect2.CheckState = CheckState.Unchecked
                WidgSelect3.CheckState = CheckState.Unchecked
                WidgSelect4.CheckState = CheckState.Unchecked
                WidgSelect5.CheckState = CheckState.Unchecked
                WidgSelect6.CheckState = CheckState.Unchecked
                WidgSelect7.CheckState = CheckState.Unchecked
                WidgSelect8.CheckState = CheckState.Unchecked
                ' Disabling comes after unchecking, so no slot is left both checked and unusable.
                WidgSelect1.Enabled = False
                WidgSelect2.Enabled = False
                WidgSelect3.Enabled = False
                WidgSelect4.Enabled = False
                WidgSelect5.Enabled = False
                WidgSelect6.Enabled = False
                WidgSelect7.Enabled = False
                WidgSelect8.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties the list of every checked slot, resets its count and unchecks it. Slots are handled
    ''' one after another inside one Try, so an exception in one slot skips all later slots.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelected.Click
        Try
            If WidgSelect1.CheckState = CheckState.Checked Then
                ' IndexOf with an empty search string returns 0 for any string. The test against
                ' -1 therefore matches every non-blank item, so together with the blank check,
                ' every item is removed. For example, a list of 3 items ends with 0.
                Dim searchchk As String = ""
                ' The loop walks from the last index down so that RemoveAt does not shift the
                ' items still to be visited. A forward loop would skip the item after each
                ' removal.
                For count As Integer = WidgListBox1.Items.Count - 1 To 0 Step -1
                    ' Items that are empty or only whitespace after Trim are removed by this first
                    ' test.
                    If 0 = WidgListBox1.Items(count).ToString().Trim.Length Then
                        WidgListBox1.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox1.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox1.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                ' The count box becomes 0. With that count, a random tick picks index 0, which is
                ' out of range for the now-empty list.
                WidgCount1.Text = WidgListBox1.Items.Count
                ' The slot is unchecked once its list is emptied, so its timer's tick no longer
                ' moves the list.
                WidgSelect1.CheckState = CheckState.Unchecked
            End If
            If WidgSelect2.CheckState = CheckState.Checked Then
                Dim searchchk As String = ""
                For count As Integer = WidgListBox2.Items.Count - 1 To 0 Step -1
                    If 0 = WidgListBox2.Items(count).ToString().Trim.Length Then
                        WidgListBox2.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox2.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox2.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                WidgCount2.Text = WidgListBox2.Items.Count
                WidgSelect2.CheckState = CheckState.Unchecked
            End If
            If WidgSelect3.CheckState = CheckState.Checked Then
                Dim searchchk As String = ""
                For count As Integer = WidgListBox3.Items.Count - 1 To 0 Step -1
                    If 0 = WidgListBox3.Items(count).ToString().Trim.Length Then
                        WidgListBox3.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox3.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox3.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                WidgCount3.Text = WidgListBox3.Items.Count
                WidgSelect3.CheckState = CheckState.Unchecked
            End If
            If WidgSelect4.CheckState = CheckState.Checked Then
                Dim searchchk As String = ""
                For count As Integer = WidgListBox4.Items.Count - 1 To 0 Step -1
                    If 0 = WidgListBox4.Items(count).ToString().Trim.Length Then
                        WidgListBox4.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox4.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox4.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                WidgCount4.Text = WidgListBox4.Items.Count
                WidgSelect4.CheckState = CheckState.Unchecked
            End If
            If WidgSelect5.CheckState = CheckState.Checked Then
                Dim searchchk As String = ""
                For count As Integer = WidgListBox5.Items.Count - 1 To 0 Step -1
                    If 0 = WidgListBox5.Items(count).ToString().Trim.Length Then
                        WidgListBox5.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox5.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox5.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                WidgCount5.Text = WidgListBox5.Items.Count
                WidgSelect5.CheckState = CheckState.Unchecked
            End If
            If WidgSelect6.CheckState = CheckState.Checked Then
                Dim searchchk As String = ""
                For count As Integer = WidgListBox6.Items.Count - 1 To 0 Step -1
                    If 0 = WidgListBox6.Items(count).ToString().Trim.Length Then
                        WidgListBox6.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox6.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox6.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                WidgCount6.Text = WidgListBox6.Items.Count
                WidgSelect6.CheckState = CheckState.Unchecked
            End If
            If WidgSelect7.CheckState = CheckState.Checked Then
                Dim searchchk As String = ""
                For count As Integer = WidgListBox7.Items.Count - 1 To 0 Step -1
                    If 0 = WidgListBox7.Items(count).ToString().Trim.Length Then
                        WidgListBox7.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox7.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox7.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                WidgCount7.Text = WidgListBox7.Items.Count
                WidgSelect7.CheckState = CheckState.Unchecked
            End If
            ' For slot 8, the uncheck below also runs WidgSelect8_CheckedChanged, which hides
            ' Screener.Widget8 and stops Timer314.
            If WidgSelect8.CheckState = CheckState.Checked Then
                Dim searchchk As String = ""
                For count As Integer = WidgListBox8.Items.Count - 1 To 0 Step -1
                    If 0 = WidgListBox8.Items(count).ToString().Trim.Length Then
                        WidgListBox8.Items.RemoveAt(count)
                    Else
                        If -1 <> WidgListBox8.Items(count).ToString().IndexOf(searchchk) Then
                            WidgListBox8.Items.RemoveAt(count)
                        End If
                    End If
                Next count
                WidgCount8.Text = WidgListBox8.Items.Count
                WidgSelect8.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking. In each case it shows DjPicbox1 and gives an empty
    ''' timing box a default.
    ''' </summary>
    Private Sub FrontSelect1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect1.CheckedChanged
        DjPicbox1.Visible = True
        If FrontPicTimng1.Text = "" Then
            ' The default timings step up by one second per slot, from 5 for slot 1 to 12 for slot
            ' 8.
            FrontPicTimng1.Text = "5"
        End If
    End Sub
    ''' <summary>
    ''' Same as slot 1, for DjPicbox2, with a default of 6.
    ''' </summary>
    Private Sub FrontSelect2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect2.CheckedChanged
        DjPicbox2.Visible = True
        If FrontPicTimng2.Text = "" Then
            FrontPicTimng2.Text = "6"
        End If
    End Sub
    ''' <summary>
    ''' Same as slot 1, for DjPicbox3, with a default of 7.
    ''' </summary>
    Private Sub FrontSelect3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect3.CheckedChanged
        DjPicbox3.Visible = True
        If FrontPicTimng3.Text = "" Then
            FrontPicTimng3.Text = "7"
        End If
    End Sub
    ''' <summary>
    ''' Same as slot 1, for DjPicbox4, with a default of 8.
    ''' </summary>
    Private Sub FrontSelect4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect4.CheckedChanged
        DjPicbox4.Visible = True
        If FrontPicTimng4.Text = "" Then
            FrontPicTimng4.Text = "8"
        End If
    End Sub
    ''' <summary>
    ''' Same as slot 1, for DjPicbox5, with a default of 9.
    ''' </summary>
    Private Sub FrontSelect5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect5.CheckedChanged
        DjPicbox5.Visible = True
        If FrontPicTimng5.Text = "" Then
            FrontPicTimng5.Text = "9"
        End If
    End Sub
    ''' <summary>
    ''' Same as slot 1, for DjPicbox6, with a default of 10.
    ''' </summary>
    Private Sub FrontSelect6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect6.CheckedChanged
        DjPicbox6.Visible = True
        If FrontPicTimng6.Text = "" Then
            FrontPicTimng6.Text = "10"
        End If
    End Sub
    ''' <summary>
    ''' Same as slot 1, for DjPicbox7, with a default of 11.
    ''' </summary>
    Private Sub FrontSelect7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect7.CheckedChanged
        DjPicbox7.Visible = True
        If FrontPicTimng7.Text = "" Then
            FrontPicTimng7.Text = "11"
        End If
    End Sub
    ''' <summary>
    ''' Same as slot 1, for DjPicbox8, with a default of 12.
    ''' </summary>
    Private Sub FrontSelect8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontSelect8.CheckedChanged
        DjPicbox8.Visible = True
        If FrontPicTimng8.Text = "" Then
            FrontPicTimng8.Text = "12"
        End If
    End Sub

    ''' <summary>
    ''' Shares FrontPicTimng1 with FrontSelect1 and fills it with the same default of 5. Unlike
    ''' FrontSelect1, it does not change any picture box's visibility.
    ''' </summary>
    Private Sub ExternPicSelect1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect1.CheckedChanged

        If FrontPicTimng1.Text = "" Then
            FrontPicTimng1.Text = "5"
        End If

    End Sub


End Class

' Runs eight text lists on the player form. Pressing Enter in an input box appends the text to its
' list and refreshes that list's count box. For lists 2 to 8 a timer (Timer206 to Timer212) moves
' the selection one step forward, or to a random index, on each tick; at the end of the list the
' shared repeat box decides whether it wraps to the top or stops. Timer221 slides MovingText1
' leftwards and wraps it back to the right, and one scrolling checkbox starts or stops a scroll
' timer for each list whose select box is checked. Colour buttons share ColorDialog1 to tint each
' banner and, optionally, its pop-out text, and two buttons show or hide the eight player views.
Option Compare Text

Partial Public Class CPlayer
    Inherits Form

    ''' <summary>
    ''' Shows each player view whose ViewReprod box is checked. An unchecked box does not hide its
    ''' view, so a view that is already shown stays shown. All eight checks share one Try, so an
    ''' exception partway leaves the later views as they were.
    ''' </summary>
    Public Sub ViewAllPlyerLists_Click(sender As Object, e As EventArgs) Handles ViewAllPlyerLists.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                cmplayer1.Visible = True
            End If
            If ViewReprod2.CheckState = CheckState.Checked Then
                cmplayer2.Visible = True
            End If
            If ViewReprod3.CheckState = CheckState.Checked Then
                cmplayer3.Visible = True
            End If
            If ViewReprod4.CheckState = CheckState.Checked Then
                cmplayer4.Visible = True
            End If
            If ViewReprod5.CheckState = CheckState.Checked Then
                cmplayer5.Visible = True
            End If
            If ViewReprod6.CheckState = CheckState.Checked Then
                cmplayer6.Visible = True
            End If
            If ViewReprod7.CheckState = CheckState.Checked Then
                cmplayer7.Visible = True
            End If
            If ViewReprod8.CheckState = CheckState.Checked Then
                cmplayer8.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides all eight views, whatever the ViewReprod boxes say. The assignments share one Try, so
    ''' an exception on one view leaves the later views unchanged.
    ''' </summary>
    Public Sub HideAllPlyLists_Click(sender As Object, e As EventArgs) Handles HideAllPlyLists.Click
        Try
            cmplayer1.Visible = False
            cmplayer2.Visible = False
            cmplayer3.Visible = False
            cmplayer4.Visible = False
            cmplayer5.Visible = False
            cmplayer6.Visible = False
            cmplayer7.Visible = False
            cmplayer8.Visible = False
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Tick for list 2 (TextListBox2). The interval is rewritten from TextTimingox2 in seconds on
    ''' every tick, so "6" gives 6000 ms. The first tick after Start therefore comes at whatever
    ''' Interval the timer held before. The random box TextRandomChk1 and the repeat box
    ''' TextRepetirChk1 are shared by all eight list timers.
    ''' </summary>
    Public Sub Timer206_Tick(sender As Object, e As EventArgs) Handles Timer206.Tick

        Try
            ' An Indeterminate box leaves the list still, though the timer keeps ticking.
            If TextSelectBox2.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = CheckState.Checked Then
                    Timer206.Interval = CInt(TextTimingox2.Text) * 1000
                    Dim r As Integer
                    ' Each tick builds a new Random, seeded from the hash of a freshly made Guid,
                    ' rather than reusing one generator.
                    Dim rng As New Random(Guid.NewGuid().GetHashCode())
                    ' Next excludes its upper bound, so a count of 4 picks 0 to 3. The count comes
                    ' from TextQtyBox2 and is capped at the number of items in the list.
                    r = rng.Next(0, Math.Min(CInt(TextQtyBox2.Text), TextListBox2.Items.Count))
                    ' On an empty list the upper bound is 0, so Next returns 0, and selecting
                    ' index 0 throws ArgumentOutOfRangeException into the catch below. A negative
                    ' count box makes Next itself throw the same exception, because its upper
                    ' bound is then below 0.
                    TextListBox2.SelectedIndex = r
                Else
                    Timer206.Interval = CInt(TextTimingox2.Text) * 1000
                    ' With no selection (-1) this selects item 0. From the last item, for example
                    ' index 4 of 5, it asks for index 5, which the list refuses with
                    ' ArgumentOutOfRangeException; this is how the end of the list is detected.
                    TextListBox2.SelectedIndex = TextListBox2.SelectedIndex + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(TextTimingox2.Text) > 0
            ' Stepping past the end of the list lands here. Other failures, such as a time below
            ' 1 s, which Interval refuses with the same exception, are handled below.
            Try
                ' Comparing the text with a number converts it numerically. A count of 0 or less
                ' therefore neither wraps nor stops, and the timer goes on ticking without moving
                ' the selection. Non-numeric text throws into the empty Catch with the same
                ' result.
                If TextQtyBox2.Text > 0 Then
                    If TextRepetirChk1.Checked = True Then
                        ' The string "0" converts to index 0, so the list starts over from the
                        ' top.
                        TextListBox2.SelectedIndex = "0"
                        ' Resetting the count box to the full item count also lifts any smaller
                        ' cap that random mode was using.
                        TextQtyBox2.Text = TextListBox2.Items.Count
                        ' The timer is still enabled at this point, so Start simply leaves it
                        ' running.
                        Timer206.Start()
                    Else
                        ' Without repeat, the list stays on its last item until something calls
                        ' Start again, such as the select box being checked anew.
                        Timer206.Stop()
                    End If
                End If
            Catch
            End Try
        Catch ex As Exception
            ' Other failures land here: a non-numeric time, or a non-numeric count box in random
            ' mode, which also gets this time message. So does an exception thrown by CInt inside
            ' the When filter, because such an exception counts as the filter being false.
            Timer206.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same cycle as Timer206, for list 3, using TextTimingox3, TextQtyBox3 and TextListBox3.
    ''' </summary>
    Public Sub Timer207_Tick(sender As Object, e As EventArgs) Handles Timer207.Tick
        Try
            If TextSelectBox3.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = CheckState.Checked Then
                    Timer207.Interval = CInt(TextTimingox3.Text) * 1000
                    Dim r As Integer
                    Dim rng As New Random(Guid.NewGuid().GetHashCode())
                    r = rng.Next(0, Math.Min(CInt(TextQtyBox3.Text), TextListBox3.Items.Count))
                    TextListBox3.SelectedIndex = r
                Else
                    Timer207.Interval = CInt(TextTimingox3.Text) * 1000
                    ' Stepping past the last item throws, and the catch below wraps or stops
                    ' exactly as it does for list 2.
                    TextListBox3.SelectedIndex = TextListBox3.SelectedIndex + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(TextTimingox3.Text) > 0
            ' The shared TextRepetirChk1 decides wrap or stop for this list too, so one click
            ' changes the behaviour of every list.
            Try
                If TextQtyBox3.Text > 0 Then
                    If TextRepetirChk1.Checked = True Then
                        TextListBox3.SelectedIndex = "0"
                        TextQtyBox3.Text = TextListBox3.Items.Count
                        Timer207.Start()
                    Else
                        Timer207.Stop()
                    End If
                End If
            Catch
            End Try
        Catch ex As Exception
            Timer207.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same cycle as Timer206, for list 4, using TextTimingox4, TextQtyBox4 and TextListBox4.
    ''' </summary>
    Public Sub Timer208_Tick(sender As Object, e As EventArgs) Handles Timer208.Tick
        Try
            If TextSelectBox4.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = CheckState.Checked Then
                    Timer208.Interval = CInt(TextTimingox4.Text) * 1000
                    Dim r As Integer
                    Dim rng As New Random(Guid.NewGuid().GetHashCode())
                    r = rng.Next(0, Math.Min(CInt(TextQtyBox4.Text), TextListBox4.Items.Count))
                    TextListBox4.SelectedIndex = r
                Else
                    Timer208.Interval = CInt(TextTimingox4.Text) * 1000
                    TextListBox4.SelectedIndex = TextListBox4.SelectedIndex + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(TextTimingox4.Text) > 0
            Try
                If TextQtyBox4.Text > 0 Then
                    If TextRepetirChk1.Checked = True Then
                        TextListBox4.SelectedIndex = "0"
                        TextQtyBox4.Text = TextListBox4.Items.Count
                        Timer208.Start()
                    Else
                        Timer208.Stop()
                    End If
                End If
            Catch
            End Try
        Catch ex As Exception
            Timer208.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same cycle as Timer206, for list 5, using TextTimingox5, TextQtyBox5 and TextListBox5.
    ''' </summary>
    Public Sub Timer209_Tick(sender As Object, e As EventArgs) Handles Timer209.Tick
        Try
            If TextSelectBox5.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = CheckState.Checked Then
                    Timer209.Interval = CInt(TextTimingox5.Text) * 1000
                    Dim r As Integer
                    Dim rng As New Random(Guid.NewGuid().GetHashCode())
                    r = rng.Next(0, Math.Min(CInt(TextQtyBox5.Text), TextListBox5.Items.Count))
                    TextListBox5.SelectedIndex = r
                Else
                    Timer209.Interval = CInt(TextTimingox5.Text) * 1000
                    TextListBox5.SelectedIndex = TextListBox5.SelectedIndex + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(TextTimingox5.Text) > 0
            Try
                If TextQtyBox5.Text > 0 Then
                    If TextRepetirChk1.Checked = True Then
                        TextListBox5.SelectedIndex = "0"
                        TextQtyBox5.Text = TextListBox5.Items.Count
                        Timer209.Start()
                    Else
                        Timer209.Stop()
                    End If
                End If
            Catch
            End Try
        Catch ex As Exception
            Timer209.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same cycle as Timer206, for list 6, using TextTimingox6, TextQtyBox6 and TextListBox6.
    ''' </summary>
    Public Sub Timer210_Tick(sender As Object, e As EventArgs) Handles Timer210.Tick
        Try
            If TextSelectBox6.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = CheckState.Checked Then
                    Timer210.Interval = CInt(TextTimingox6.Text) * 1000
                    Dim r As Integer
                    Dim rng As New Random(Guid.NewGuid().GetHashCode())
                    r = rng.Next(0, Math.Min(CInt(TextQtyBox6.Text), TextListBox6.Items.Count))
                    TextListBox6.SelectedIndex = r
                Else
                    Timer210.Interval = CInt(TextTimingox6.Text) * 1000
                    TextListBox6.SelectedIndex = TextListBox6.SelectedIndex + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(TextTimingox6.Text) > 0
            Try
                If TextQtyBox6.Text > 0 Then
                    If TextRepetirChk1.Checked = True Then
                        TextListBox6.SelectedIndex = "0"
                        TextQtyBox6.Text = TextListBox6.Items.Count
                        Timer210.Start()
                    Else
                        Timer210.Stop()
                    End If
                End If
            Catch
            End Try
        Catch ex As Exception
            Timer210.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same cycle as Timer206, for list 7, using TextTimingox7, TextQtyBox7 and TextListBox7.
    ''' </summary>
    Public Sub Timer211_Tick(sender As Object, e As EventArgs) Handles Timer211.Tick
        Try
            If TextSelectBox7.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = CheckState.Checked Then
                    Timer211.Interval = CInt(TextTimingox7.Text) * 1000
                    Dim r As Integer
                    Dim rng As New Random(Guid.NewGuid().GetHashCode())
                    r = rng.Next(0, Math.Min(CInt(TextQtyBox7.Text), TextListBox7.Items.Count))
                    TextListBox7.SelectedIndex = r
                Else
                    Timer211.Interval = CInt(TextTimingox7.Text) * 1000
                    TextListBox7.SelectedIndex = TextListBox7.SelectedIndex + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(TextTimingox7.Text) > 0
            Try
                If TextQtyBox7.Text > 0 Then
                    If TextRepetirChk1.Checked = True Then
                        TextListBox7.SelectedIndex = "0"
                        TextQtyBox7.Text = TextListBox7.Items.Count
                        Timer211.Start()
                    Else
                        Timer211.Stop()
                    End If
                End If
            Catch
            End Try
        Catch ex As Exception
            Timer211.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same cycle as Timer206, for list 8, using TextTimingox8, TextQtyBox8 and TextListBox8.
    ''' </summary>
    Public Sub Timer212_Tick(sender As Object, e As EventArgs) Handles Timer212.Tick
        Try
            If TextSelectBox8.CheckState = CheckState.Checked Then
                If TextRandomChk1.CheckState = CheckState.Checked Then
                    Timer212.Interval = CInt(TextTimingox8.Text) * 1000
                    Dim r As Integer
                    Dim rng As New Random(Guid.NewGuid().GetHashCode())
                    r = rng.Next(0, Math.Min(CInt(TextQtyBox8.Text), TextListBox8.Items.Count))
                    TextListBox8.SelectedIndex = r
                Else
                    Timer212.Interval = CInt(TextTimingox8.Text) * 1000
                    TextListBox8.SelectedIndex = TextListBox8.SelectedIndex + 1
                End If
            End If
        Catch ex As ArgumentOutOfRangeException When CInt(TextTimingox8.Text) > 0
            Try
                If TextQtyBox8.Text > 0 Then
                    If TextRepetirChk1.Checked = True Then
                        TextListBox8.SelectedIndex = "0"
                        TextQtyBox8.Text = TextListBox8.Items.Count
                        Timer212.Start()
                    Else
                        Timer212.Stop()
                    End If
                End If
            Catch
            End Try
        Catch ex As Exception
            Timer212.Stop()
            MsgBox("Enter the text time in seconds." & vbCr & vbCr & "Entre el tiempo del texto en segundos.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Moves the list 1 banner leftwards by the pixel step in ScrollTInputAcross1 on each tick. The
    ''' timing box is in hundredths of a second, so a value of 5 gives an interval of 50 ms.
    ''' </summary>
    Public Sub Timer221_Tick(sender As Object, e As EventArgs) Handles Timer221.Tick
        Dim movePixels As Integer
        Try
            ' Non-numeric speed text throws here, and the banner stays put for that tick. Timing
            ' text that does not convert leaves the interval as it was.
            movePixels = ScrollTInputAcross1.Text
            Try
                ' A timing of 0 or less gives an Interval the timer refuses. The inner Catch keeps
                ' the old interval and still lets the banner move on this tick.
                Timer221.Interval = CInt(ScrollTimingInput1.Text) * 10
            Catch
            End Try
            ' Example with a form 800 wide and a step of 3: Left falls by 3 each tick until it
            ' reaches -800 or less, one form width left of the edge. The banner then jumps to Left
            ' 800 and comes in again from the right. A negative step moves the banner rightwards,
            ' and the wrap check below never fires.
            MovingText1.Left = MovingText1.Left - movePixels
            If MovingText1.Left <= 0 - Me.Width Then
                MovingText1.Left = Me.Width
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One checkbox drives the scroll timers of all eight lists, but only for lists whose select
    ''' box is Checked. For the other lists the timer is neither started nor stopped, so it keeps
    ''' its earlier state.
    ''' </summary>
    Public Sub TextScrollingChk1_CheckedChanged(sender As Object, e As EventArgs) Handles TextScrollingChk1.CheckedChanged
        Try
            If TextSelectBox1.CheckState = CheckState.Checked Then
                ' Timer221 is the banner timer whose Tick handler is shown above.
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer221.Start()
                Else
                    Timer221.Stop()
                End If
            End If

            ' List 2 drives Timer220. From list 3 on, list n drives the timer numbered 219 + n, so
            ' list 3 uses Timer222 and list 8 uses Timer227. Only list 1's Timer221 has a Tick
            ' that moves its banner (MovingText1); the other lists' timers move nothing.
            If TextSelectBox2.CheckState = CheckState.Checked Then
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer220.Start()
                Else
                    Timer220.Stop()
                End If
            End If

            If TextSelectBox3.CheckState = CheckState.Checked Then
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer222.Start()
                Else
                    Timer222.Stop()
                End If
            End If

            If TextSelectBox4.CheckState = CheckState.Checked Then
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer223.Start()
                Else
                    Timer223.Stop()
                End If
            End If

            If TextSelectBox5.CheckState = CheckState.Checked Then
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer224.Start()
                Else
                    Timer224.Stop()
                End If
            End If

            If TextSelectBox6.CheckState = CheckState.Checked Then
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer225.Start()
                Else
                    Timer225.Stop()
                End If
            End If

            If TextSelectBox7.CheckState = CheckState.Checked Then
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer226.Start()
                Else
                    Timer226.Stop()
                End If
            End If

            If TextSelectBox8.CheckState = CheckState.Checked Then
                If TextScrollingChk1.CheckState = CheckState.Checked Then
                    Timer227.Start()
                Else
                    Timer227.Stop()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter (character 13) appends the typed text to list 1, clears the box for the next entry and
    ''' writes the new item count into the count box. An empty box still adds an empty item. Other
    ''' keys change nothing here.
    ''' </summary>
    Public Sub TextInputBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox1.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox1.Items.Add(TextInputBox1.Text)
                TextInputBox1.Text = ""
                TextQtyBox1.Text = TextListBox1.Items.Count
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as list 1, for list 2.
    ''' </summary>
    Public Sub TextInputBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox2.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox2.Items.Add(TextInputBox2.Text)
                TextInputBox2.Text = ""
                ' The count box caps the random pick in Timer206, so it is refreshed after every
                ' addition. Otherwise a new item could not be reached in random mode.
                TextQtyBox2.Text = TextListBox2.Items.Count
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as list 1, for list 3.
    ''' </summary>
    Public Sub TextInputBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox3.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox3.Items.Add(TextInputBox3.Text)
                TextInputBox3.Text = ""
                TextQtyBox3.Text = TextListBox3.Items.Count
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as list 1, for list 4.
    ''' </summary>
    Public Sub TextInputBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox4.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox4.Items.Add(TextInputBox4.Text)
                TextInputBox4.Text = ""
                TextQtyBox4.Text = TextListBox4.Items.Count
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as list 1, for list 5.
    ''' </summary>
    Public Sub TextInputBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox5.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox5.Items.Add(TextInputBox5.Text)
                TextInputBox5.Text = ""
                TextQtyBox5.Text = TextListBox5.Items.Count
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as list 1, for list 6.
    ''' </summary>
    Public Sub TextInputBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox6.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox6.Items.Add(TextInputBox6.Text)
                TextInputBox6.Text = ""
                TextQtyBox6.Text = TextListBox6.Items.Count
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as list 1, for list 7.
    ''' </summary>
    Public Sub TextInputBox7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox7.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox7.Items.Add(TextInputBox7.Text)
                TextInputBox7.Text = ""
                TextQtyBox7.Text = TextListBox7.Items.Count
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as list 1, for list 8.
    ''' </summary>
    Public Sub TextInputBox8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextInputBox8.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                TextListBox8.Items.Add(TextInputBox8.Text)
                TextInputBox8.Text = ""
                TextQtyBox8.Text = TextListBox8.Items.Count
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sets the background colour of banner 1. ColorDialog1 is shared by all eight colour buttons.
    ''' On Cancel it is reset to its defaults, so the next dialog does not open on an earlier pick.
    ''' </summary>
    Public Sub TextBackColor1_Click(sender As Object, e As EventArgs) Handles TextBackColor1.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText1.BackColor = ColorDialog1.Color
                ' This step runs only when a colour was picked.
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    ' My.Forms returns the default instance of CreateText1, creating it first if
                    ' none exists yet.
                    My.Forms.CreateText1.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as banner 1, for MovingText2 and the CreateText2 pop-out.
    ''' </summary>
    Public Sub TextBackColor2_Click(sender As Object, e As EventArgs) Handles TextBackColor2.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText2.BackColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    My.Forms.CreateText2.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as banner 1, for MovingText3 and the CreateText3 pop-out.
    ''' </summary>
    Public Sub TextBackColor3_Click(sender As Object, e As EventArgs) Handles TextBackColor3.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText3.BackColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    My.Forms.CreateText3.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as banner 1, for MovingText4 and the CreateText4 pop-out.
    ''' </summary>
    Public Sub TextBackColor4_Click(sender As Object, e As EventArgs) Handles TextBackColor4.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText4.BackColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    My.Forms.CreateText4.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as banner 1, for MovingText5 and the CreateText5 pop-out.
    ''' </summary>
    Public Sub TextBackColor5_Click(sender As Object, e As EventArgs) Handles TextBackColor5.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText5.BackColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    My.Forms.CreateText5.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as banner 1, for MovingText6 and the CreateText6 pop-out.
    ''' </summary>
    Public Sub TextBackColor6_Click(sender As Object, e As EventArgs) Handles TextBackColor6.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText6.BackColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    My.Forms.CreateText6.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as banner 1, for MovingText7 and the CreateText7 pop-out.
    ''' </summary>
    Public Sub TextBackColor7_Click(sender As Object, e As EventArgs) Handles TextBackColor7.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText7.BackColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    My.Forms.CreateText7.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as banner 1, for MovingText8 and the CreateText8 pop-out.
    ''' </summary>
    Public Sub TextBackColor8_Click(sender As Object, e As EventArgs) Handles TextBackColor8.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MovingText8.BackColor = ColorDialog1.Color
                If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                    My.Forms.CreateText8.Text1.BackColor = ColorDialog1.Color
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts or stops list 2's cycling timer when its select box changes. A blank time is first
    ''' filled with 6 seconds, so the tick has a number to read. Any other text, including spaces,
    ''' is left as it is, and a non-numeric value then fails in the tick with the time message.
    ''' </summary>
    Public Sub TextSelectBox2_CheckedChanged(sender As Object, e As EventArgs) Handles TextSelectBox2.CheckedChanged
        Try
            If TextTimingox2.Text = "" Then
                TextTimingox2.Text = "6"
                ' CheckedChanged fires when the box moves between unchecked and either checked or
                ' indeterminate. An Indeterminate state reaches the Else branch and stops the
                ' timer. A change from Checked to Indeterminate does not raise this event, so in
                ' that case the timer keeps running.
                If TextSelectBox2.CheckState = CheckState.Checked Then
                    ' The first tick comes after the interval the timer already holds. The seconds
                    ' in TextTimingox2 apply from that tick on.
                    Timer206.Start()
                Else
                    Timer206.Stop()
                End If
            Else
                If TextSelectBox2.CheckState = CheckState.Checked Then
                    Timer206.Start()
                Else
                    Timer206.Stop()
                End If
            End If


        Catch
        End Try
    End Sub
End Class

' Runs sixteen picture-list slideshows on the collage form and saves their lists. Each list has a
' switch checkbox that starts or stops its own Windows Forms timer. On every tick, that timer
' reads its seconds box into Interval, moves the list's selection either one step on or to a
' random index, and adds one to a move counter. Running past the last item throws, and the
' handler's Catch then rewinds to the first item if the repeat box is checked, or stops the timer
' if it is not. Lists 1 to 8 share one random and repeat pair and lists 9 to 16 share another; in
' each pair, checking one box unchecks the other. The erase buttons empty checked lists and
' uncheck their switches, which stops their timers, and save buttons open one save dialog per list
' whose FileOk handler writes the list one item per line.
Option Compare Text

Imports System.IO

Partial Public Class collage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists 1 to 4 tick the same way as list 5 below.
    ''' </summary>
    Sub Timer188_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer188.Tick
        ' Each tick is one step of list 1's slideshow. Every statement sits inside this Try, so
        ' any failure, including stepping past the end, lands in the Catch below, which chooses
        ' between rewinding and stopping. A tick with the switch unchecked does nothing and leaves
        ' the timer running; stopping is done by PicChngeSel1_CheckedChanged.
        Try
            If PicChngeSel1.CheckState = CheckState.Checked Then
                ' RandomPicMvmnts1 picks the mode for all of lists 1 to 8, so this one box
                ' switches every first-set slideshow between random and sequential stepping
                ' together.
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' The seconds box is read again on every tick, so an edit governs the wait
                        ' after this one. "5" gives 5000 ms, and CInt rounds halves to even, so
                        ' "2.5" gives 2000. Text that won't convert, "0" (Interval must be at
                        ' least 1) or a product that overflows Integer throws here, and the empty
                        ' Catch keeps the previous interval.
                        Timer188.Interval = CInt(PicListTime1.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    ' A fresh GUID hash seeds a new generator on each tick, so timers that tick at
                    ' the same moment don't start from a shared clock-based seed and draw the same
                    ' index.
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' The upper bound is exclusive and comes from the count box, not from
                    ' Items.Count: with "4" the draw is 0 to 3. A count of "0" yields 0, a
                    ' negative count throws, and non-numeric text fails the implicit Integer
                    ' conversion; the failing cases all end in the Catch.
                    num = myObject.Next(0, PiclistboxLbQty1.Text)
                    ' An index at or past the real item count throws and sends the tick to the
                    ' Catch. Drawing the index already selected is allowed and still counts as a
                    ' move.
                    PictureListBox1.SelectedIndex = num
                    ' With a String and a number, + adds numerically under late binding: "7" + 1
                    ' gives 8, written back as "8". The counter box must already hold a number,
                    ' since empty text fails the conversion and ends the tick in the Catch.
                    TimesMoved1.Text = TimesMoved1.Text + 1

                Else

                    Try
                        ' Read here as well as in the random branch, so the seconds box sets the
                        ' pace in both modes.
                        Timer188.Interval = CInt(PicListTime1.Text) * 1000
                    Catch
                    End Try
                    ' With nothing selected, -1 + 1 picks the first item. On the last item the new
                    ' index equals Items.Count and throws, which is how the end of the list
                    ' reaches the Catch; the counter line below is then skipped, so a wrap is
                    ' never counted as a move.
                    PictureListBox1.SelectedIndex = PictureListBox1.SelectedIndex + 1
                    TimesMoved1.Text = TimesMoved1.Text + 1
                End If
            End If

        Catch
            ' Reached at the end of a sequential pass and after any other failure above. Its own
            ' Try keeps a bad count box from escaping the tick handler.
            Try
                ' Comparing text with a number converts the text to Double, so "3" > 0 holds.
                ' Empty or non-numeric text throws into the inner Catch and leaves the timer
                ' running to try again next tick; a count of "0" skips both branches with the same
                ' result.
                If PiclistboxLbQty1.Text > 0 Then
                    ' Checking either PicListRepeat1 or RandomPicMvmnts1 unchecks the other, so
                    ' once random has been checked, a failure in random mode goes to the Stop
                    ' branch.
                    If PicListRepeat1.Checked Then
                        ' The string "0" converts to index 0, so the next pass starts from the
                        ' first item.
                        PictureListBox1.SelectedIndex = "0"

                        ' Refreshes the count box from the list, so a count that drifted from
                        ' Items.Count is corrected before the next random draw or end check reads
                        ' it.
                        PiclistboxLbQty1.Text = PictureListBox1.Items.Count
                        ' The timer is still enabled at this point, so Start just keeps it
                        ' running; the following tick steps to the second item.
                        Timer188.Start()
                    Else
                        ' Without repeat, the slideshow ends with the last item still selected,
                        ' and the switch checkbox is left as it was.
                        Timer188.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 2's slideshow, driven by Timer189 with PicChngeSel2, PicListTime2, PiclistboxLbQty2 and
    ''' TimesMoved2; its mode and repeat boxes are still RandomPicMvmnts1 and PicListRepeat1, the
    ''' same pair list 1 reads.
    ''' </summary>
    Sub Timer189_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer189.Tick
        Try
            If PicChngeSel2.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' Seconds become milliseconds: "6", the value PicChngeSel2_CheckedChanged
                        ' fills into an empty box, gives 6000.
                        Timer189.Interval = CInt(PicListTime2.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' A count of "10" draws 0 to 9. If the count box reads higher than the list's
                    ' real item count, a draw past the end throws into the Catch.
                    num = myObject.Next(0, PiclistboxLbQty2.Text)
                    PictureListBox2.SelectedIndex = num
                    TimesMoved2.Text = TimesMoved2.Text + 1

                Else

                    Try
                        Timer189.Interval = CInt(PicListTime2.Text) * 1000
                    Catch
                    End Try
                    ' With three items and index 2 selected, index 3 throws and control passes to
                    ' the Catch, which rewinds or stops.
                    PictureListBox2.SelectedIndex = PictureListBox2.SelectedIndex + 1
                    TimesMoved2.Text = TimesMoved2.Text + 1
                End If
            End If

        Catch
            Try
                ' The rewind only happens while the count box reads above zero; at "0" the timer
                ' keeps ticking without moving anything.
                If PiclistboxLbQty2.Text > 0 Then
                    If PicListRepeat1.Checked Then
                        PictureListBox2.SelectedIndex = "0"

                        PiclistboxLbQty2.Text = PictureListBox2.Items.Count
                        Timer189.Start()
                    Else
                        Timer189.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 3's slideshow on Timer190, with PicChngeSel3, PicListTime3, PiclistboxLbQty3 and
    ''' TimesMoved3, and the first set's shared random and repeat boxes.
    ''' </summary>
    Sub Timer190_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer190.Tick
        Try
            If PicChngeSel3.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' The default "7" from PicChngeSel3_CheckedChanged means 7000 ms between
                        ' moves.
                        Timer190.Interval = CInt(PicListTime3.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' Draws from the count box, which EraseAllPicBxs and the rewind below both
                    ' refresh from Items.Count.
                    num = myObject.Next(0, PiclistboxLbQty3.Text)
                    PictureListBox3.SelectedIndex = num
                    TimesMoved3.Text = TimesMoved3.Text + 1

                Else

                    Try
                        Timer190.Interval = CInt(PicListTime3.Text) * 1000
                    Catch
                    End Try
                    ' Each successful step adds one to TimesMoved3 below; the step that runs off
                    ' the end throws first and adds nothing.
                    PictureListBox3.SelectedIndex = PictureListBox3.SelectedIndex + 1
                    TimesMoved3.Text = TimesMoved3.Text + 1
                End If
            End If

        Catch
            Try
                ' Text compared with zero as a number; non-numeric text leaves Timer190 running
                ' through the inner Catch.
                If PiclistboxLbQty3.Text > 0 Then
                    If PicListRepeat1.Checked Then
                        PictureListBox3.SelectedIndex = "0"

                        PiclistboxLbQty3.Text = PictureListBox3.Items.Count
                        Timer190.Start()
                    Else
                        Timer190.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 4's slideshow on Timer191, with PicChngeSel4, PicListTime4, PiclistboxLbQty4 and
    ''' TimesMoved4.
    ''' </summary>
    Sub Timer191_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer191.Tick
        Try
            If PicChngeSel4.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' The default "8" becomes 8000 ms; a failed conversion keeps whatever
                        ' interval Timer191 had.
                        Timer191.Interval = CInt(PicListTime4.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' Count "5" gives an index from 0 to 4 inclusive.
                    num = myObject.Next(0, PiclistboxLbQty4.Text)
                    PictureListBox4.SelectedIndex = num
                    TimesMoved4.Text = TimesMoved4.Text + 1

                Else

                    Try
                        Timer191.Interval = CInt(PicListTime4.Text) * 1000
                    Catch
                    End Try
                    ' Steps forward only; the rewind to index 0 happens in the Catch when repeat
                    ' is on.
                    PictureListBox4.SelectedIndex = PictureListBox4.SelectedIndex + 1
                    TimesMoved4.Text = TimesMoved4.Text + 1
                End If
            End If

        Catch
            Try
                ' A repeat rewind restarts at index 0 and corrects the count box from the list
                ' before the timer goes on.
                If PiclistboxLbQty4.Text > 0 Then
                    If PicListRepeat1.Checked Then
                        PictureListBox4.SelectedIndex = "0"

                        PiclistboxLbQty4.Text = PictureListBox4.Items.Count
                        Timer191.Start()
                    Else
                        Timer191.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 5's slideshow on Timer192, with PicChngeSel5, PicListTime5, PiclistboxLbQty5 and
    ''' TimesMoved5.
    ''' </summary>
    Sub Timer192_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer192.Tick
        Try
            If PicChngeSel5.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' The default "9" becomes 9000 ms between moves.
                        Timer192.Interval = CInt(PicListTime5.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object

                    ' A new generator per tick; each draw is independent of earlier ticks, so the
                    ' same item can come up twice in a row.
                    num = myObject.Next(0, PiclistboxLbQty5.Text)
                    PictureListBox5.SelectedIndex = num
                    TimesMoved5.Text = TimesMoved5.Text + 1

                Else

                    Try
                        Timer192.Interval = CInt(PicListTime5.Text) * 1000
                    Catch
                    End Try
                    ' Past the last item this throws, and the Catch takes over.
                    PictureListBox5.SelectedIndex = PictureListBox5.SelectedIndex + 1
                    TimesMoved5.Text = TimesMoved5.Text + 1
                End If
            End If

        Catch
            Try
                If PiclistboxLbQty5.Text > 0 Then
                    ' This list tests CheckState = Checked where the others test .Checked; for a
                    ' two-state box the two agree, and only an Indeterminate state would tell them
                    ' apart.
                    If PicListRepeat1.CheckState = CheckState.Checked Then
                        PictureListBox5.SelectedIndex = "0"

                        PiclistboxLbQty5.Text = PictureListBox5.Items.Count
                        Timer192.Start()
                    Else
                        Timer192.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 6's slideshow on Timer193, with PicChngeSel6, PicListTime6, PiclistboxLbQty6 and
    ''' TimesMoved6.
    ''' </summary>
    Sub Timer193_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer193.Tick
        Try
            If PicChngeSel6.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' The default "10" becomes 10000 ms.
                        Timer193.Interval = CInt(PicListTime6.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' The count box, not Items.Count, bounds the draw, so it must match the list
                    ' for every index to be reachable without throwing.
                    num = myObject.Next(0, PiclistboxLbQty6.Text)
                    PictureListBox6.SelectedIndex = num
                    TimesMoved6.Text = TimesMoved6.Text + 1

                Else

                    Try
                        Timer193.Interval = CInt(PicListTime6.Text) * 1000
                    Catch
                    End Try
                    ' With one item selected as index 0, the next tick asks for index 1, throws,
                    ' and either rewinds to 0 or stops.
                    PictureListBox6.SelectedIndex = PictureListBox6.SelectedIndex + 1
                    TimesMoved6.Text = TimesMoved6.Text + 1
                End If
            End If

        Catch
            Try
                ' Reached on end-of-list and on any earlier failure, such as a non-numeric counter
                ' box.
                If PiclistboxLbQty6.Text > 0 Then
                    If PicListRepeat1.Checked Then
                        PictureListBox6.SelectedIndex = "0"

                        PiclistboxLbQty6.Text = PictureListBox6.Items.Count
                        Timer193.Start()
                    Else
                        Timer193.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 7's slideshow on Timer194, with PicChngeSel7, PicListTime7, PiclistboxLbQty7 and
    ''' TimesMoved7.
    ''' </summary>
    Sub Timer194_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer194.Tick
        Try
            If PicChngeSel7.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' The default "11" becomes 11000 ms.
                        Timer194.Interval = CInt(PicListTime7.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' The upper bound is converted from text; with "0" the draw is 0, which throws
                    ' on an empty list and is then ignored, because the Catch requires a count
                    ' above zero.
                    num = myObject.Next(0, PiclistboxLbQty7.Text)
                    PictureListBox7.SelectedIndex = num
                    TimesMoved7.Text = TimesMoved7.Text + 1

                Else

                    Try
                        Timer194.Interval = CInt(PicListTime7.Text) * 1000
                    Catch
                    End Try
                    ' Sequential stepping applies whenever RandomPicMvmnts1 is unchecked, whatever
                    ' the state of the repeat box.
                    PictureListBox7.SelectedIndex = PictureListBox7.SelectedIndex + 1
                    TimesMoved7.Text = TimesMoved7.Text + 1
                End If
            End If
        Catch
            Try
                ' Repeat here is PicListRepeat1, shared with lists 1 to 8.
                If PiclistboxLbQty7.Text > 0 Then
                    If PicListRepeat1.Checked Then
                        PictureListBox7.SelectedIndex = "0"

                        PiclistboxLbQty7.Text = PictureListBox7.Items.Count
                        Timer194.Start()
                    Else
                        Timer194.Stop()

                    End If
                End If
            Catch


            End Try
        End Try


    End Sub

    ''' <summary>
    ''' List 8's slideshow on Timer195, the last of the first set, with PicChngeSel8, PicListTime8,
    ''' PiclistboxLbQty8 and TimesMoved8.
    ''' </summary>
    Sub Timer195_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer195.Tick

        Try
            If PicChngeSel8.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    Try
                        ' The default "12" becomes 12000 ms.
                        Timer195.Interval = CInt(PicListTime8.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' The draw is bounded by PiclistboxLbQty8, which the erase handler refreshes
                    ' after removing items.
                    num = myObject.Next(0, PiclistboxLbQty8.Text)
                    PictureListBox8.SelectedIndex = num
                    TimesMoved8.Text = TimesMoved8.Text + 1

                Else

                    Try
                        Timer195.Interval = CInt(PicListTime8.Text) * 1000
                    Catch
                    End Try
                    ' One step per tick; the counter below follows only successful steps.
                    PictureListBox8.SelectedIndex = PictureListBox8.SelectedIndex + 1
                    TimesMoved8.Text = TimesMoved8.Text + 1
                End If
            End If
        Catch
            Try
                ' At the end of the list, repeat restarts at index 0 and anything else stops
                ' Timer195.
                If PiclistboxLbQty8.Text > 0 Then
                    If PicListRepeat1.Checked Then
                        PictureListBox8.SelectedIndex = "0"

                        PiclistboxLbQty8.Text = PictureListBox8.Items.Count
                        Timer195.Start()
                    Else
                        Timer195.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' Lists 9 to 16 tick like lists 1 to 8, with the random and repeat boxes of the second set.
    ''' </summary>
    Sub Timer197_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer197.Tick
        ' List 9's tick on Timer197, with PicChngeSel9, PicListTime9 and PiclistboxLbQty9.
        Try
            If PicChngeSel9.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "7" from PicChngeSel9_CheckedChanged gives 7000 ms.
                        Timer197.Interval = CInt(PicListTime9.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' Count "6" draws 0 to 5.
                    num = myObject.Next(0, PiclistboxLbQty9.Text)
                    PictureListBox9.SelectedIndex = num
                    ' The second set's counters are numbered from 1, so list 9 counts into
                    ' TimesMovedb1, and list 16 into TimesMovedb8.
                    TimesMovedb1.Text = TimesMovedb1.Text + 1

                Else

                    Try
                        Timer197.Interval = CInt(PicListTime9.Text) * 1000
                    Catch
                    End Try
                    ' Past the last item this throws, and the Catch below reads PicListRepeat2.
                    PictureListBox9.SelectedIndex = PictureListBox9.SelectedIndex + 1
                    TimesMovedb1.Text = TimesMovedb1.Text + 1
                End If
            End If

        Catch
            Try
                If PiclistboxLbQty9.Text > 0 Then
                    ' Checking PicListRepeat2 clears RandomPicMvmnts2 and vice versa, so after
                    ' random has been checked, failures in random mode stop Timer197.
                    If PicListRepeat2.Checked Then
                        PictureListBox9.SelectedIndex = "0"

                        PiclistboxLbQty9.Text = PictureListBox9.Items.Count
                        Timer197.Start()
                    Else
                        Timer197.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 10's tick on Timer198, counting into TimesMovedb2.
    ''' </summary>
    Sub Timer198_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer198.Tick
        Try
            If PicChngeSel10.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "6" gives 6000 ms.
                        Timer198.Interval = CInt(PicListTime10.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' The bound comes from PiclistboxLbQty10, not from the list itself.
                    num = myObject.Next(0, PiclistboxLbQty10.Text)
                    PictureListBox10.SelectedIndex = num
                    TimesMovedb2.Text = TimesMovedb2.Text + 1

                Else

                    Try
                        Timer198.Interval = CInt(PicListTime10.Text) * 1000
                    Catch
                    End Try
                    ' From no selection (-1), the first tick selects index 0.
                    PictureListBox10.SelectedIndex = PictureListBox10.SelectedIndex + 1
                    TimesMovedb2.Text = TimesMovedb2.Text + 1
                End If
            End If

        Catch
            Try
                ' A count of "0" or non-numeric text leaves Timer198 running.
                If PiclistboxLbQty10.Text > 0 Then
                    If PicListRepeat2.Checked Then
                        PictureListBox10.SelectedIndex = "0"

                        PiclistboxLbQty10.Text = PictureListBox10.Items.Count
                        Timer198.Start()
                    Else
                        Timer198.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 11's tick on Timer199, counting into TimesMovedb3.
    ''' </summary>
    Sub Timer199_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer199.Tick
        Try
            If PicChngeSel11.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "7" gives 7000 ms.
                        Timer199.Interval = CInt(PicListTime11.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' Each draw is independent, so repeats of the same item are possible.
                    num = myObject.Next(0, PiclistboxLbQty11.Text)
                    PictureListBox11.SelectedIndex = num
                    TimesMovedb3.Text = TimesMovedb3.Text + 1

                Else

                    Try
                        Timer199.Interval = CInt(PicListTime11.Text) * 1000
                    Catch
                    End Try
                    ' The end of the list throws here rather than being checked beforehand.
                    PictureListBox11.SelectedIndex = PictureListBox11.SelectedIndex + 1
                    TimesMovedb3.Text = TimesMovedb3.Text + 1
                End If
            End If

        Catch
            Try
                ' Rewinds to index 0 only while the count box reads above zero and PicListRepeat2
                ' is checked.
                If PiclistboxLbQty11.Text > 0 Then
                    If PicListRepeat2.Checked Then
                        PictureListBox11.SelectedIndex = "0"

                        PiclistboxLbQty11.Text = PictureListBox11.Items.Count
                        Timer199.Start()
                    Else
                        Timer199.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 12's tick on Timer200, counting into TimesMovedb4.
    ''' </summary>
    Sub Timer200_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer200.Tick
        Try
            If PicChngeSel12.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "8" gives 8000 ms; "0" throws and keeps the old interval.
                        Timer200.Interval = CInt(PicListTime12.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' Count "3" draws 0, 1 or 2.
                    num = myObject.Next(0, PiclistboxLbQty12.Text)
                    PictureListBox12.SelectedIndex = num
                    TimesMovedb4.Text = TimesMovedb4.Text + 1

                Else

                    Try
                        Timer200.Interval = CInt(PicListTime12.Text) * 1000
                    Catch
                    End Try
                    ' A wrap is not counted, since the counter line after this is skipped.
                    PictureListBox12.SelectedIndex = PictureListBox12.SelectedIndex + 1
                    TimesMovedb4.Text = TimesMovedb4.Text + 1
                End If
            End If

        Catch
            Try
                ' Refreshes PiclistboxLbQty12 on rewind so later draws match the list.
                If PiclistboxLbQty12.Text > 0 Then
                    If PicListRepeat2.Checked Then
                        PictureListBox12.SelectedIndex = "0"

                        PiclistboxLbQty12.Text = PictureListBox12.Items.Count
                        Timer200.Start()
                    Else
                        Timer200.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 13's tick on Timer201, counting into TimesMovedb5.
    ''' </summary>
    Sub Timer201_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer201.Tick
        Try
            If PicChngeSel13.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "9" gives 9000 ms.
                        Timer201.Interval = CInt(PicListTime13.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' The bound is exclusive, so the draw never equals the count itself.
                    num = myObject.Next(0, PiclistboxLbQty13.Text)
                    PictureListBox13.SelectedIndex = num
                    TimesMovedb5.Text = TimesMovedb5.Text + 1

                Else

                    Try
                        Timer201.Interval = CInt(PicListTime13.Text) * 1000
                    Catch
                    End Try
                    ' Moves one item on; the Catch handles the step past the end.
                    PictureListBox13.SelectedIndex = PictureListBox13.SelectedIndex + 1
                    TimesMovedb5.Text = TimesMovedb5.Text + 1
                End If
            End If

        Catch
            Try
                ' A non-numeric count box throws into the inner Catch and changes nothing.
                If PiclistboxLbQty13.Text > 0 Then
                    If PicListRepeat2.Checked Then
                        PictureListBox13.SelectedIndex = "0"

                        PiclistboxLbQty13.Text = PictureListBox13.Items.Count
                        Timer201.Start()
                    Else
                        Timer201.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 14's tick on Timer202, counting into TimesMovedb6.
    ''' </summary>
    Sub Timer202_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer202.Tick
        Try
            If PicChngeSel14.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "10" gives 10000 ms.
                        Timer202.Interval = CInt(PicListTime14.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' The draw can land past the real item count if PiclistboxLbQty14 is higher,
                    ' which sends the tick to the Catch.
                    num = myObject.Next(0, PiclistboxLbQty14.Text)
                    PictureListBox14.SelectedIndex = num
                    TimesMovedb6.Text = TimesMovedb6.Text + 1

                Else

                    Try
                        Timer202.Interval = CInt(PicListTime14.Text) * 1000
                    Catch
                    End Try
                    ' From the last index this throws and control passes to the Catch.
                    PictureListBox14.SelectedIndex = PictureListBox14.SelectedIndex + 1
                    TimesMovedb6.Text = TimesMovedb6.Text + 1
                End If
            End If

        Catch
            Try
                ' Without repeat, Timer202 stops and the last item stays selected.
                If PiclistboxLbQty14.Text > 0 Then
                    If PicListRepeat2.Checked Then
                        PictureListBox14.SelectedIndex = "0"

                        PiclistboxLbQty14.Text = PictureListBox14.Items.Count
                        Timer202.Start()
                    Else
                        Timer202.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 15's tick on Timer203, counting into TimesMovedb7.
    ''' </summary>
    Sub Timer203_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer203.Tick
        Try
            If PicChngeSel15.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "11" gives 11000 ms.
                        Timer203.Interval = CInt(PicListTime15.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' A fresh GUID-seeded generator per tick keeps this list's draws apart from
                    ' the other lists' timers.
                    num = myObject.Next(0, PiclistboxLbQty15.Text)
                    PictureListBox15.SelectedIndex = num
                    TimesMovedb7.Text = TimesMovedb7.Text + 1

                Else

                    Try
                        Timer203.Interval = CInt(PicListTime15.Text) * 1000
                    Catch
                    End Try
                    ' The counter below rises only when this step succeeds.
                    PictureListBox15.SelectedIndex = PictureListBox15.SelectedIndex + 1
                    TimesMovedb7.Text = TimesMovedb7.Text + 1
                End If
            End If

        Catch
            Try
                ' Rewind sets index 0, refreshes the count and keeps Timer203 running.
                If PiclistboxLbQty15.Text > 0 Then
                    If PicListRepeat2.Checked Then
                        PictureListBox15.SelectedIndex = "0"

                        PiclistboxLbQty15.Text = PictureListBox15.Items.Count
                        Timer203.Start()
                    Else
                        Timer203.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' List 16's tick on Timer204, the last of the second set, counting into TimesMovedb8.
    ''' </summary>
    Sub Timer204_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer204.Tick
        Try
            If PicChngeSel16.CheckState = CheckState.Checked Then
                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    Try
                        ' The default "12" gives 12000 ms.
                        Timer204.Interval = CInt(PicListTime16.Text) * 1000
                    Catch
                    End Try
                    Dim num As Int32
                    Dim myObject As New Random(Guid.NewGuid().GetHashCode()) 'Declaring the object
                    ' Count "8" draws 0 to 7.
                    num = myObject.Next(0, PiclistboxLbQty16.Text)
                    PictureListBox16.SelectedIndex = num
                    TimesMovedb8.Text = TimesMovedb8.Text + 1

                Else

                    Try
                        Timer204.Interval = CInt(PicListTime16.Text) * 1000
                    Catch
                    End Try
                    ' From the last item this throws into the Catch.
                    PictureListBox16.SelectedIndex = PictureListBox16.SelectedIndex + 1
                    TimesMovedb8.Text = TimesMovedb8.Text + 1
                End If
            End If

        Catch
            Try
                ' The end of the list rewinds when PicListRepeat2 is checked and stops Timer204
                ' otherwise.
                If PiclistboxLbQty16.Text > 0 Then
                    If PicListRepeat2.Checked Then
                        PictureListBox16.SelectedIndex = "0"

                        PiclistboxLbQty16.Text = PictureListBox16.Items.Count
                        Timer204.Start()
                    Else
                        Timer204.Stop()

                    End If
                End If
            Catch


            End Try

        End Try


    End Sub

    ''' <summary>
    ''' Checking random for lists 1 to 8 clears repeat. Setting PicListRepeat1 raises its own
    ''' CheckedChanged, which finds repeat unchecked and does nothing, so the two handlers don't
    ''' bounce back and forth. Unchecking random leaves repeat as it is.
    ''' </summary>
    Private Sub RandomPicMvmnts1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomPicMvmnts1.CheckedChanged
        Try
            If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                PicListRepeat1.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking repeat clears random, so lists 1 to 8 go back to sequential stepping, because the
    ''' tick handlers test RandomPicMvmnts1 first.
    ''' </summary>
    Private Sub PicListRepeat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListRepeat1.CheckedChanged
        Try
            If PicListRepeat1.CheckState = CheckState.Checked Then
                RandomPicMvmnts1.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The same pairing for lists 9 to 16: checking random clears PicListRepeat2, and that box's
    ''' handler then finds nothing to do.
    ''' </summary>
    Private Sub RandomPicMvmnts2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomPicMvmnts2.CheckedChanged
        Try
            If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                PicListRepeat2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking PicListRepeat2 clears RandomPicMvmnts2, so the second set steps in order and
    ''' rewinds at the end.
    ''' </summary>
    Private Sub PicListRepeat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListRepeat2.CheckedChanged
        Try
            If PicListRepeat2.CheckState = CheckState.Checked Then
                RandomPicMvmnts2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears every first-set list whose switch is checked and leaves the others alone. One Try
    ''' covers all eight blocks, so an exception in one list skips every list after it and leaves
    ''' that list's switch checked.
    ''' </summary>
    Private Sub EraseAllPicBxs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraseAllPicBxs.Click
        Try
            If PicChngeSel1.CheckState = CheckState.Checked Then
                ' strRemoveItemName is the text IndexOf looks for below; any item containing it is
                ' removed.
                Dim strRemoveItemName As String = ""
                ' Walking from the last index down means RemoveAt only shifts items already
                ' visited; counting upward would skip the item that slides into each removed slot.
                For lstIdx As Integer = PictureListBox1.Items.Count - 1 To 0 Step -1
                    ' Items that are blank after trimming are removed without the text match.
                    If PictureListBox1.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox1.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox1.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox1.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                ' The tick handlers draw random indexes from this count box and test it in their
                ' Catch, so it is set to the new item count; an emptied list shows "0".
                PiclistboxLbQty1.Text = PictureListBox1.Items.Count

                ' Unchecking the switch raises PicChngeSel1_CheckedChanged, which stops Timer188,
                ' so a cleared list stops ticking.
                PicChngeSel1.CheckState = CheckState.Unchecked
            End If

            ' List 2 goes through the same steps; unchecking PicChngeSel2 stops Timer189.
            If PicChngeSel2.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox2.Items.Count - 1 To 0 Step -1
                    If PictureListBox2.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox2.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox2.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox2.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty2.Text = PictureListBox2.Items.Count

                PicChngeSel2.CheckState = CheckState.Unchecked
            End If

            ' List 3; unchecking PicChngeSel3 stops Timer190.
            If PicChngeSel3.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox3.Items.Count - 1 To 0 Step -1
                    If PictureListBox3.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox3.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox3.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox3.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty3.Text = PictureListBox3.Items.Count

                PicChngeSel3.CheckState = CheckState.Unchecked
            End If

            ' List 4; unchecking PicChngeSel4 stops Timer191.
            If PicChngeSel4.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox4.Items.Count - 1 To 0 Step -1
                    If PictureListBox4.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox4.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox4.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox4.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty4.Text = PictureListBox4.Items.Count

                PicChngeSel4.CheckState = CheckState.Unchecked
            End If


            ' List 5; unchecking PicChngeSel5 stops Timer192.
            If PicChngeSel5.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox5.Items.Count - 1 To 0 Step -1
                    If PictureListBox5.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox5.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox5.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox5.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty5.Text = PictureListBox5.Items.Count

                PicChngeSel5.CheckState = CheckState.Unchecked
            End If

            ' List 6; unchecking PicChngeSel6 stops Timer193.
            If PicChngeSel6.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox6.Items.Count - 1 To 0 Step -1
                    If PictureListBox6.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox6.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox6.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox6.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty6.Text = PictureListBox6.Items.Count

                PicChngeSel6.CheckState = CheckState.Unchecked
            End If

            ' List 7; unchecking PicChngeSel7 stops Timer194.
            If PicChngeSel7.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox7.Items.Count - 1 To 0 Step -1
                    If PictureListBox7.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox7.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox7.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox7.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty7.Text = PictureListBox7.Items.Count

                PicChngeSel7.CheckState = CheckState.Unchecked
            End If

            ' List 8; unchecking PicChngeSel8 stops Timer195.
            If PicChngeSel8.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox8.Items.Count - 1 To 0 Step -1
                    If PictureListBox8.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox8.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox8.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox8.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty8.Text = PictureListBox8.Items.Count

                PicChngeSel8.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as EraseAllPicBxs for lists 9 to 16.
    ''' </summary>
    Private Sub EraseAllPicBxs2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraseAllPicBxs2.Click
        ' Each block unchecks its switch after clearing, which stops the matching timer from
        ' Timer197 to Timer204 through its CheckedChanged handler. As in the first set, one shared
        ' Try means a failure in one list skips the lists after it.
        Try
            If PicChngeSel9.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                ' The backward walk keeps indexes stable while items are removed.
                For lstIdx As Integer = PictureListBox9.Items.Count - 1 To 0 Step -1
                    If PictureListBox9.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox9.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox9.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox9.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                ' The refreshed count keeps later random draws within the list.
                PiclistboxLbQty9.Text = PictureListBox9.Items.Count

                PicChngeSel9.CheckState = CheckState.Unchecked
            End If

            If PicChngeSel10.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox10.Items.Count - 1 To 0 Step -1
                    If PictureListBox10.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox10.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox10.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox10.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty10.Text = PictureListBox10.Items.Count

                PicChngeSel10.CheckState = CheckState.Unchecked
            End If

            If PicChngeSel11.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox11.Items.Count - 1 To 0 Step -1
                    If PictureListBox11.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox11.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox11.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox11.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty11.Text = PictureListBox11.Items.Count

                PicChngeSel11.CheckState = CheckState.Unchecked
            End If

            If PicChngeSel12.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox12.Items.Count - 1 To 0 Step -1
                    If PictureListBox12.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox12.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox12.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox12.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty12.Text = PictureListBox12.Items.Count

                PicChngeSel12.CheckState = CheckState.Unchecked
            End If

            If PicChngeSel13.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox13.Items.Count - 1 To 0 Step -1
                    If PictureListBox13.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox13.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox13.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox13.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty13.Text = PictureListBox13.Items.Count

                PicChngeSel13.CheckState = CheckState.Unchecked
            End If

            If PicChngeSel14.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox14.Items.Count - 1 To 0 Step -1
                    If PictureListBox14.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox14.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox14.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox14.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty14.Text = PictureListBox14.Items.Count

                PicChngeSel14.CheckState = CheckState.Unchecked
            End If

            If PicChngeSel15.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox15.Items.Count - 1 To 0 Step -1
                    If PictureListBox15.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox15.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox15.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox15.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty15.Text = PictureListBox15.Items.Count

                PicChngeSel15.CheckState = CheckState.Unchecked
            End If

            If PicChngeSel16.CheckState = CheckState.Checked Then
                Dim strRemoveItemName As String = ""
                For lstIdx As Integer = PictureListBox16.Items.Count - 1 To 0 Step -1
                    If PictureListBox16.Items(lstIdx).ToString.Trim.Length = 0 Then
                        PictureListBox16.Items.RemoveAt(lstIdx)
                    Else
                        If PictureListBox16.Items(lstIdx).ToString.IndexOf(strRemoveItemName) <> -1 Then
                            PictureListBox16.Items.RemoveAt(lstIdx)
                        End If
                    End If
                Next
                PiclistboxLbQty16.Text = PictureListBox16.Items.Count

                PicChngeSel16.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts or stops Timer188 to match list 1's switch. Both outer branches start and stop the
    ''' same way; the only difference is that an empty seconds box is first filled with "5", so the
    ''' tick's CInt has a number to read.
    ''' </summary>
    Private Sub PicChngeSel1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel1.CheckedChanged
        Try
            ' Only a truly empty box counts here; a box holding spaces is left as it is.
            If PicListTime1.Text = "" Then
                PicListTime1.Text = "5"
                If PicChngeSel1.CheckState = CheckState.Checked Then

                    ' Start does not set Interval, so the first tick waits for whatever interval
                    ' Timer188 already holds; that tick then loads the seconds box.
                    Timer188.Start()
                Else

                    ' Stopping keeps the selection and the move counter, so checking the switch
                    ' again resumes from the current item.
                    Timer188.Stop()
                End If


            Else
                If PicChngeSel1.CheckState = CheckState.Checked Then

                    Timer188.Start()
                Else

                    Timer188.Stop()
                End If
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The same as list 1, with Timer189; an empty seconds box gets "6".
    ''' </summary>
    Private Sub PicChngeSel2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel2.CheckedChanged
        Try
            If PicListTime2.Text = "" Then
                PicListTime2.Text = "6"
                If PicChngeSel2.CheckState = CheckState.Checked Then

                    Timer189.Start()
                Else

                    Timer189.Stop()
                End If


            Else
                If PicChngeSel2.CheckState = CheckState.Checked Then

                    Timer189.Start()
                Else

                    Timer189.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer190 for list 3; an empty seconds box gets "7".
    ''' </summary>
    Private Sub PicChngeSel3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel3.CheckedChanged
        Try
            If PicListTime3.Text = "" Then
                PicListTime3.Text = "7"
                If PicChngeSel3.CheckState = CheckState.Checked Then

                    Timer190.Start()
                Else

                    Timer190.Stop()
                End If


            Else
                If PicChngeSel3.CheckState = CheckState.Checked Then

                    Timer190.Start()
                Else

                    Timer190.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer191 for list 4; an empty seconds box gets "8".
    ''' </summary>
    Private Sub PicChngeSel4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel4.CheckedChanged
        Try
            If PicListTime4.Text = "" Then
                PicListTime4.Text = "8"
                If PicChngeSel4.CheckState = CheckState.Checked Then

                    Timer191.Start()
                Else

                    Timer191.Stop()
                End If


            Else
                If PicChngeSel4.CheckState = CheckState.Checked Then

                    Timer191.Start()
                Else

                    Timer191.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer192 for list 5; an empty seconds box gets "9".
    ''' </summary>
    Private Sub PicChngeSel5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel5.CheckedChanged
        Try
            If PicListTime5.Text = "" Then
                PicListTime5.Text = "9"
                If PicChngeSel5.CheckState = CheckState.Checked Then

                    Timer192.Start()
                Else

                    Timer192.Stop()
                End If


            Else
                If PicChngeSel5.CheckState = CheckState.Checked Then

                    Timer192.Start()
                Else

                    Timer192.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer193 for list 6; an empty seconds box gets "10".
    ''' </summary>
    Private Sub PicChngeSel6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel6.CheckedChanged
        Try
            If PicListTime6.Text = "" Then
                PicListTime6.Text = "10"
                If PicChngeSel6.CheckState = CheckState.Checked Then

                    Timer193.Start()
                Else

                    Timer193.Stop()
                End If


            Else
                If PicChngeSel6.CheckState = CheckState.Checked Then

                    Timer193.Start()
                Else

                    Timer193.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer194 for list 7; an empty seconds box gets "11".
    ''' </summary>
    Private Sub PicChngeSel7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel7.CheckedChanged
        Try
            If PicListTime7.Text = "" Then
                PicListTime7.Text = "11"
                If PicChngeSel7.CheckState = CheckState.Checked Then

                    Timer194.Start()
                Else

                    Timer194.Stop()
                End If


            Else
                If PicChngeSel7.CheckState = CheckState.Checked Then

                    Timer194.Start()
                Else

                    Timer194.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer195 for list 8; an empty seconds box gets "12".
    ''' </summary>
    Private Sub PicChngeSel8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel8.CheckedChanged
        Try
            If PicListTime8.Text = "" Then
                PicListTime8.Text = "12"
                If PicChngeSel8.CheckState = CheckState.Checked Then

                    Timer195.Start()
                Else

                    Timer195.Stop()
                End If


            Else
                If PicChngeSel8.CheckState = CheckState.Checked Then

                    Timer195.Start()
                Else

                    Timer195.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lists 9 to 16 switch Timer197 to Timer204 the same way. Their defaults are 7, then 6 to 12.
    ''' </summary>
    Private Sub PicChngeSel9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel9.CheckedChanged
        ' The seconds box only takes effect from Timer197's first tick on; until then the timer
        ' runs at the interval it already has.
        Try
            If PicListTime9.Text = "" Then
                PicListTime9.Text = "7"
                If PicChngeSel9.CheckState = CheckState.Checked Then

                    Timer197.Start()
                Else

                    Timer197.Stop()
                End If


            Else
                If PicChngeSel9.CheckState = CheckState.Checked Then

                    Timer197.Start()
                Else

                    Timer197.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer198 for list 10, following the same start and stop steps.
    ''' </summary>
    Private Sub PicChngeSel10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel10.CheckedChanged
        Try
            If PicListTime10.Text = "" Then
                PicListTime10.Text = "6"
                If PicChngeSel10.CheckState = CheckState.Checked Then

                    Timer198.Start()
                Else

                    Timer198.Stop()
                End If


            Else
                If PicChngeSel10.CheckState = CheckState.Checked Then

                    Timer198.Start()
                Else

                    Timer198.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer199 for list 11.
    ''' </summary>
    Private Sub PicChngeSel11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel11.CheckedChanged
        Try
            If PicListTime11.Text = "" Then
                PicListTime11.Text = "7"
                If PicChngeSel11.CheckState = CheckState.Checked Then

                    Timer199.Start()
                Else

                    Timer199.Stop()
                End If


            Else
                If PicChngeSel11.CheckState = CheckState.Checked Then

                    Timer199.Start()
                Else

                    Timer199.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer200 for list 12.
    ''' </summary>
    Private Sub PicChngeSel12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel12.CheckedChanged
        Try
            If PicListTime12.Text = "" Then
                PicListTime12.Text = "8"
                If PicChngeSel12.CheckState = CheckState.Checked Then

                    Timer200.Start()
                Else

                    Timer200.Stop()
                End If


            Else
                If PicChngeSel12.CheckState = CheckState.Checked Then

                    Timer200.Start()
                Else

                    Timer200.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer201 for list 13.
    ''' </summary>
    Private Sub PicChngeSel13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel13.CheckedChanged
        Try
            If PicListTime13.Text = "" Then
                PicListTime13.Text = "9"
                If PicChngeSel13.CheckState = CheckState.Checked Then

                    Timer201.Start()
                Else

                    Timer201.Stop()
                End If


            Else
                If PicChngeSel13.CheckState = CheckState.Checked Then

                    Timer201.Start()
                Else

                    Timer201.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer202 for list 14.
    ''' </summary>
    Private Sub PicChngeSel14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel14.CheckedChanged
        Try
            If PicListTime14.Text = "" Then
                PicListTime14.Text = "10"
                If PicChngeSel14.CheckState = CheckState.Checked Then

                    Timer202.Start()
                Else

                    Timer202.Stop()
                End If


            Else
                If PicChngeSel14.CheckState = CheckState.Checked Then

                    Timer202.Start()
                Else

                    Timer202.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer203 for list 15.
    ''' </summary>
    Private Sub PicChngeSel15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel15.CheckedChanged
        Try
            If PicListTime15.Text = "" Then
                PicListTime15.Text = "11"
                If PicChngeSel15.CheckState = CheckState.Checked Then

                    Timer203.Start()
                Else

                    Timer203.Stop()
                End If


            Else
                If PicChngeSel15.CheckState = CheckState.Checked Then

                    Timer203.Start()
                Else

                    Timer203.Stop()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer204 for list 16.
    ''' </summary>
    Private Sub PicChngeSel16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicChngeSel16.CheckedChanged
        Try
            If PicListTime16.Text = "" Then
                PicListTime16.Text = "12"
                If PicChngeSel16.CheckState = CheckState.Checked Then

                    Timer204.Start()
                Else

                    Timer204.Stop()
                End If


            Else
                If PicChngeSel16.CheckState = CheckState.Checked Then

                    Timer204.Start()
                Else

                    Timer204.Stop()
                End If
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' List 9's button opens SaveFileDialog20; the second set uses dialogs 20 to 27 and the first
    ''' set uses 10 to 17. Writing happens in the dialog's FileOk handler, not here, so the
    ''' ShowDialog result is not used.
    ''' </summary>
    Private Sub savePiclist9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist9.Click
        Try
            SaveFileDialog20.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Confirming a file name raises SaveFileDialog10's FileOk, handled below, which writes list 1.
    ''' </summary>
    Private Sub savePiclist1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist1.Click
        Try
            SaveFileDialog10.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Writes list 1 to the chosen file, one item per line in list order. e.Cancel is never set, so
    ''' the dialog closes whether or not the save worked.
    ''' </summary>
    Private Sub SaveFileDialog10_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog10.FileOk
        Try
            ' A StreamWriter built from a path alone replaces any existing file and writes UTF-8;
            ' an empty list still leaves an empty file and shows the Saved message.
            Using mysave As New StreamWriter(SaveFileDialog10.FileName)
                ' WriteLine(Object) writes each item's ToString text.
                For i = 0 To (PictureListBox1.Items.Count - 1)

                    mysave.WriteLine(PictureListBox1.Items(i))

                Next
                ' End Using closes the file, which flushes the lines to disk. If a write throws,
                ' it still closes the file and the Catch says it was not saved.
            End Using

            ' The confirmation shows in English and Spanish on separate lines. It appears only
            ' when every line was written, since any failure above jumps to the Catch.
            MsgBox("Saved" + vbCr + "Guardado", vbInformation)

        Catch ex As Exception
            ' The exception text follows a blank line, so the reason stands apart from the
            ' two-language heading.
            MsgBox("Not saved" + vbCr + "No guardado" + vbCr + vbCr + ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog11 saves list 2 through its FileOk handler further down.
    ''' </summary>
    Private Sub savePiclist2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist2.Click
        Try
            SaveFileDialog11.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' SaveFileDialog12 belongs to list 3.
    ''' </summary>
    Private Sub savePiclist3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist3.Click
        Try
            SaveFileDialog12.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog13 belongs to list 4.
    ''' </summary>
    Private Sub savePiclist4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist4.Click
        Try
            SaveFileDialog13.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog14 belongs to list 5.
    ''' </summary>
    Private Sub savePiclist5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist5.Click
        Try
            SaveFileDialog14.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog15 belongs to list 6.
    ''' </summary>
    Private Sub savePiclist6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist6.Click
        Try
            SaveFileDialog15.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog16 belongs to list 7.
    ''' </summary>
    Private Sub savePiclist7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist7.Click
        Try
            SaveFileDialog16.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog17 belongs to list 8.
    ''' </summary>
    Private Sub savePiclist8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist8.Click
        Try
            SaveFileDialog17.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog21 belongs to list 10.
    ''' </summary>
    Private Sub savePiclist10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist10.Click
        Try
            SaveFileDialog21.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog22 belongs to list 11.
    ''' </summary>
    Private Sub savePiclist11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist11.Click
        Try
            SaveFileDialog22.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog23 belongs to list 12.
    ''' </summary>
    Private Sub savePiclist12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist12.Click
        Try
            SaveFileDialog23.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog24 belongs to list 13.
    ''' </summary>
    Private Sub savePiclist13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist13.Click
        Try
            SaveFileDialog24.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog25 belongs to list 14.
    ''' </summary>
    Private Sub savePiclist14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist14.Click
        Try
            SaveFileDialog25.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog26 belongs to list 15.
    ''' </summary>
    Private Sub savePiclist15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist15.Click
        Try
            SaveFileDialog26.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SaveFileDialog27 belongs to list 16.
    ''' </summary>
    Private Sub savePiclist16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles savePiclist16.Click
        Try
            SaveFileDialog27.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same steps as SaveFileDialog10_FileOk, writing list 2 instead of list 1.
    ''' </summary>
    Private Sub SaveFileDialog11_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog11.FileOk
        Try
            ' FileName is read inside FileOk, after the user has confirmed it; an existing file at
            ' that path loses its old lines.
            Using mysave As New StreamWriter(SaveFileDialog11.FileName)
                For i = 0 To (PictureListBox2.Items.Count - 1)

                    mysave.WriteLine(PictureListBox2.Items(i))

                Next
            End Using

            MsgBox("Saved" + vbCr + "Guardado", vbInformation)

        Catch ex As Exception
            ' Any failure to open or write, such as a read-only target, is reported with
            ' ex.Message, and the dialog still closes.
            MsgBox("Not saved" + vbCr + "No guardado" + vbCr + vbCr + ex.Message, vbCritical)
        End Try
    End Sub

End Class

' Runs several picture slideshows on the player form by changing which item is selected in the
' picture list boxes, driven by Windows Forms timer ticks. Timers 193–195 and 198–201 each step
' one list, either in order or at random, when that list's check box is on; each reads its
' interval from a seconds text box and uses a repeat option shared within its group. Timers
' 198–201 can also fade their display window out and back in around each change. Selection past
' the end is not checked in advance; the exception it raises is caught and treated as the end of
' the list, so the show either wraps to index 0 or its timer stops. Timer197 picks list 9 at
' random every 8 s, while Timers 202, 203 and 204 form a ring where each one ticks once, disables
' itself and starts the next.
Option Compare Text
Imports WMPLib
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps list 6 once per tick, but only while PicChngeSel6 is checked; when it is unchecked the
    ''' timer keeps firing and does nothing. RandomPicMvmnts1 chooses random or in-order stepping
    ''' and is shared with lists 7 and 8.
    ''' </summary>
    Public Sub Timer193_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer193.Tick
        Try

            If PicChngeSel6.CheckState = CheckState.Checked Then

                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    ' The box holds seconds, so "5" gives an Interval of 5000 ms. It is re-read
                    ' every tick, so an edit applies from the next tick. Blank or non-numeric
                    ' text keeps the last interval; zero throws and lands in the Catch block.
                    If IsNumeric(PicListTime6.Text) Then Timer193.Interval = CInt(PicListTime6.Text) * 1000
                    Dim List4UpDwn As Integer 'Random Number  
                    ' A new Random is made every tick, seeded from a fresh GUID's hash, so the
                    ' seed differs from tick to tick instead of following the clock.
                    Dim nv6 As New Random(Guid.NewGuid().GetHashCode())
                    ' Next excludes its upper bound, so a count label of "5" gives an index from 0
                    ' to 4; the label text is converted to Integer implicitly. A label larger than
                    ' the real item count, or "0" on an empty list, makes the assignment below
                    ' throw, and the Catch block handles that.
                    List4UpDwn = nv6.Next(0, PiclistboxLbQty6.Text)
                    PictureListBox6.SelectedIndex = List4UpDwn
                    ' "+" converts the label text to a number, so "3" becomes 4. The counter only
                    ' rises when the selection above succeeded, because an exception skips this
                    ' line.
                    TimesMoved6.Text = TimesMoved6.Text + 1
                Else
                    If IsNumeric(PicListTime6.Text) Then Timer193.Interval = CInt(PicListTime6.Text) * 1000
                    ' With no selection (-1) this moves to the first item. Past the last item, for
                    ' example from index 2 to 3 in a three-item list, the ListBox throws, and that
                    ' exception is how the end of the list is detected.
                    PictureListBox6.SelectedIndex += 1
                    TimesMoved6.Text = TimesMoved6.Text + 1
                End If
            End If

        Catch ex As Exception
            ' The inner Try swallows any failure of the recovery itself, such as a non-numeric
            ' count label, so nothing escapes the Tick handler.
            Try
                ' A positive count means an exception is treated as the end of the list. With
                ' PicListRepeat1 (shared by lists 6–8) checked, the show wraps to the first item
                ' and the label is refreshed from Items.Count. Otherwise the timer stops and the
                ' selection stays where it was. A count of zero does neither and leaves the timer
                ' running.
                If PiclistboxLbQty6.Text > 0 Then
                    If PicListRepeat1.Checked = True Then
                        ' The string "0" is converted implicitly to index 0.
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
    ''' Same stepping as Timer193, for list 7, with its own enable box, interval box and counter. It
    ''' shares RandomPicMvmnts1 and PicListRepeat1.
    ''' </summary>
    Public Sub Timer194_Tick(sender As System.Object, e As System.EventArgs) Handles Timer194.Tick
        Try

            If PicChngeSel7.CheckState = CheckState.Checked Then

                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    If IsNumeric(PicListTime7.Text) Then Timer194.Interval = CInt(PicListTime7.Text) * 1000
                    Dim List4UpDwn As Integer 'Random Number  
                    Dim nv6 As New Random(Guid.NewGuid().GetHashCode())
                    ' The bound comes from the list 7 count label. A stale, too-large value
                    ' throws, and the Catch block resets the label.
                    List4UpDwn = nv6.Next(0, PiclistboxLbQty7.Text)
                    PictureListBox7.SelectedIndex = List4UpDwn
                    TimesMoved7.Text = TimesMoved7.Text + 1
                Else
                    If IsNumeric(PicListTime7.Text) Then Timer194.Interval = CInt(PicListTime7.Text) * 1000
                    ' Running past the end of list 7 throws here, and the Catch block then wraps
                    ' or stops.
                    PictureListBox7.SelectedIndex += 1
                    TimesMoved7.Text = TimesMoved7.Text + 1
                End If
            End If

        Catch ex As Exception
            Try
                If PiclistboxLbQty7.Text > 0 Then
                    If PicListRepeat1.Checked = True Then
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
    ''' Same stepping as Timer193, for list 8, with the same shared random and repeat boxes.
    ''' </summary>
    Public Sub Timer195_Tick(sender As System.Object, e As System.EventArgs) Handles Timer195.Tick

        Try

            If PicChngeSel8.CheckState = CheckState.Checked Then

                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    If IsNumeric(PicListTime8.Text) Then Timer195.Interval = CInt(PicListTime8.Text) * 1000
                    Dim List4UpDwn As Integer 'Random Number  
                    Dim nv6 As New Random(Guid.NewGuid().GetHashCode())
                    List4UpDwn = nv6.Next(0, PiclistboxLbQty8.Text)
                    PictureListBox8.SelectedIndex = List4UpDwn
                    TimesMoved8.Text = TimesMoved8.Text + 1
                Else
                    If IsNumeric(PicListTime8.Text) Then Timer195.Interval = CInt(PicListTime8.Text) * 1000
                    PictureListBox8.SelectedIndex += 1
                    TimesMoved8.Text = TimesMoved8.Text + 1
                End If
            End If

        Catch ex As Exception
            Try
                ' The same end-of-list recovery, using list 8's count label.
                If PiclistboxLbQty8.Text > 0 Then
                    If PicListRepeat1.Checked = True Then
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
    ''' List 9 has no enable box and no interval box. The interval is forced to 8000 ms on every
    ''' tick, and the count label is refreshed from Items.Count before it is used, so the random
    ''' index always fits the list.
    ''' </summary>
    Public Sub Timer197_Tick(sender As System.Object, e As System.EventArgs) Handles Timer197.Tick

        Try
            Timer197.Interval = 8000
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count
            ' An empty list puts the FinalArt2 resource into CreatePic1's picture box and stops
            ' the timer. The timer does not restart itself if items are added later.
            If PictureListBox9.Items.Count <= 0 Then
                CreatePic1.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer197.Stop()
            Else
                PiclistboxLbQty9.Text = PictureListBox9.Items.Count
                Dim List4UpDwn As Integer 'Random Number  
                Dim nv As New Random(Guid.NewGuid().GetHashCode())
                ' With one item this gives index 0 every time; with 4 items it gives 0 to 3.
                List4UpDwn = nv.Next(0, PiclistboxLbQty9.Text)
                PictureListBox9.SelectedIndex = List4UpDwn

            End If

        Catch ex As Exception
            ' Unlike the stepping handlers, this Catch has no inner Try, so an exception raised
            ' here leaves the handler.
            If PiclistboxLbQty9.Text > 0 Then
                PictureListBox9.SelectedIndex = "0"
                PiclistboxLbQty9.Text = PictureListBox9.Items.Count
                Timer197.Start()
            Else
                CreatePic1.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer197.Stop()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Steps list 10 like Timer193, using RandomPicMvmnts2 and PicListRepeat2, which lists 11–13
    ''' share. When AddEffect2 is checked, it also fades the CreatePic2 window around the change.
    ''' The fades call Thread.Sleep inside the Tick handler, so the form is blocked while they run.
    ''' </summary>
    Public Sub Timer198_Tick(sender As System.Object, e As System.EventArgs) Handles Timer198.Tick
        Try

            If PicChngeSel10.CheckState = CheckState.Checked Then

                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    If AddEffect2.CheckState = CheckState.Checked Then
                        ' Fade-out sets opacity to 0.9, 0.7, 0.5, 0.3 and then 0.1, with 20 ms
                        ' between steps, about 100 ms in total. Refresh forces each repaint,
                        ' because Sleep keeps normal painting from running.
                        For i = 90 To 0 Step -20
                            CreatePic2.Opacity = i / 100
                            CreatePic2.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime10.Text) Then Timer198.Interval = CInt(PicListTime10.Text) * 1000
                    Dim List4UpDwn As Integer 'Random Number  
                    Dim nv8 As New Random(Guid.NewGuid().GetHashCode())
                    ' The list 10 count label is the bound here. A too-large value throws after
                    ' the fade-out, and the Catch block restores the window's opacity.
                    List4UpDwn = nv8.Next(0, PiclistboxLbQty10.Text)
                    PictureListBox10.SelectedIndex = List4UpDwn

                    TimesMovedb2.Text = TimesMovedb2.Text + 1
                    If AddEffect2.CheckState = CheckState.Checked Then
                        ' Fade-in climbs from 0 in steps of 0.1 with 50 ms pauses, over half a
                        ' second. Ten 0.1 steps add up to slightly under 1, so the 1.1 bound lets
                        ' one more step run and reach full opacity.
                        For i = 0 To 1.1 Step 0.1
                            CreatePic2.Opacity = i
                            CreatePic2.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                Else
                    If AddEffect2.CheckState = CheckState.Checked Then
                        For i = 90 To 0 Step -20
                            CreatePic2.Opacity = i / 100
                            CreatePic2.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime10.Text) Then Timer198.Interval = CInt(PicListTime10.Text) * 1000
                    ' Past the last item this throws after the fade-out has already left the
                    ' window at 0.1 opacity.
                    PictureListBox10.SelectedIndex += 1
                    TimesMovedb2.Text = TimesMovedb2.Text + 1
                    If AddEffect2.CheckState = CheckState.Checked Then
                        For i = 0 To 1.1 Step 0.1
                            CreatePic2.Opacity = i
                            CreatePic2.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                End If

            End If

        Catch ex As Exception
            ' Restores full opacity, because an exception between the fade-out and the fade-in
            ' would otherwise leave the window nearly transparent.
            If AddEffect2.CheckState = CheckState.Checked Then CreatePic2.Opacity = 1
            Try
                ' End-of-list handling as in Timer193: wrap to the first item when PicListRepeat2
                ' is checked, otherwise stop.
                If PiclistboxLbQty10.Text > 0 Then
                    If PicListRepeat2.Checked = True Then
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
    ''' Same as Timer198, for list 11, with the CreatePic3 window and the AddEffect3 fade.
    ''' </summary>
    Public Sub Timer199_Tick(sender As System.Object, e As System.EventArgs) Handles Timer199.Tick
        Try

            If PicChngeSel11.CheckState = CheckState.Checked Then

                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    If AddEffect3.CheckState = CheckState.Checked Then
                        For i = 90 To 0 Step -20
                            CreatePic3.Opacity = i / 100
                            CreatePic3.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime11.Text) Then Timer199.Interval = CInt(PicListTime11.Text) * 1000
                    Dim List4UpDwn As Integer 'Random Number  
                    Dim nv9 As New Random(Guid.NewGuid().GetHashCode())
                    ' The list 11 count label sets the upper bound, which is excluded.
                    List4UpDwn = nv9.Next(0, PiclistboxLbQty11.Text)
                    PictureListBox11.SelectedIndex = List4UpDwn

                    TimesMovedb3.Text = TimesMovedb3.Text + 1
                    If AddEffect3.CheckState = CheckState.Checked Then
                        For i = 0 To 1.1 Step 0.1
                            CreatePic3.Opacity = i
                            CreatePic3.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                Else
                    If AddEffect3.CheckState = CheckState.Checked Then
                        For i = 90 To 0 Step -20
                            CreatePic3.Opacity = i / 100
                            CreatePic3.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime11.Text) Then Timer199.Interval = CInt(PicListTime11.Text) * 1000
                    PictureListBox11.SelectedIndex += 1
                    TimesMovedb3.Text = TimesMovedb3.Text + 1
                    If AddEffect3.CheckState = CheckState.Checked Then
                        For i = 0 To 1.1 Step 0.1
                            CreatePic3.Opacity = i
                            CreatePic3.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                End If

            End If

        Catch ex As Exception
            ' Undo a half-finished fade on CreatePic3 before wrapping or stopping.
            If AddEffect3.CheckState = CheckState.Checked Then CreatePic3.Opacity = 1
            Try
                If PiclistboxLbQty11.Text > 0 Then
                    If PicListRepeat2.Checked = True Then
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
    ''' Same as Timer198, for list 12, with the CreatePic4 window and the AddEffect4 fade.
    ''' </summary>
    Public Sub Timer200_Tick(sender As System.Object, e As System.EventArgs) Handles Timer200.Tick
        Try

            If PicChngeSel12.CheckState = CheckState.Checked Then

                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    If AddEffect4.CheckState = CheckState.Checked Then
                        For i = 90 To 0 Step -20
                            CreatePic4.Opacity = i / 100
                            CreatePic4.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime12.Text) Then Timer200.Interval = CInt(PicListTime12.Text) * 1000
                    Dim List4UpDwn As Integer 'Random Number  
                    Dim nv10 As New Random(Guid.NewGuid().GetHashCode())
                    List4UpDwn = nv10.Next(0, PiclistboxLbQty12.Text)
                    PictureListBox12.SelectedIndex = List4UpDwn

                    TimesMovedb4.Text = TimesMovedb4.Text + 1
                    If AddEffect4.CheckState = CheckState.Checked Then
                        For i = 0 To 1.1 Step 0.1
                            CreatePic4.Opacity = i
                            CreatePic4.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                Else
                    If AddEffect4.CheckState = CheckState.Checked Then
                        For i = 90 To 0 Step -20
                            CreatePic4.Opacity = i / 100
                            CreatePic4.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime12.Text) Then Timer200.Interval = CInt(PicListTime12.Text) * 1000
                    ' Running past the end of list 12 throws, and the Catch block wraps or stops.
                    PictureListBox12.SelectedIndex += 1
                    TimesMovedb4.Text = TimesMovedb4.Text + 1
                    If AddEffect4.CheckState = CheckState.Checked Then
                        For i = 0 To 1.1 Step 0.1
                            CreatePic4.Opacity = i
                            CreatePic4.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                End If

            End If

        Catch ex As Exception
            ' Undo a half-finished fade on CreatePic4 before wrapping or stopping.
            If AddEffect4.CheckState = CheckState.Checked Then CreatePic4.Opacity = 1
            Try
                If PiclistboxLbQty12.Text > 0 Then
                    If PicListRepeat2.Checked = True Then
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
    ''' Same as Timer198, for list 13, with the CreatePic5 window and the AddEffect5 fade.
    ''' </summary>
    Public Sub Timer201_Tick(sender As System.Object, e As System.EventArgs) Handles Timer201.Tick
        Try

            If PicChngeSel13.CheckState = CheckState.Checked Then

                If RandomPicMvmnts2.CheckState = CheckState.Checked Then
                    If AddEffect5.CheckState = CheckState.Checked Then
                        For i = 90 To 0 Step -20
                            CreatePic5.Opacity = i / 100
                            CreatePic5.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime13.Text) Then Timer201.Interval = CInt(PicListTime13.Text) * 1000
                    Dim List4UpDwn As Integer 'Random Number  
                    Dim nv11 As New Random(Guid.NewGuid().GetHashCode())
                    ' The list 13 count label sets the upper bound, which is excluded.
                    List4UpDwn = nv11.Next(0, PiclistboxLbQty13.Text)
                    PictureListBox13.SelectedIndex = List4UpDwn

                    TimesMovedb5.Text = TimesMovedb5.Text + 1
                    If AddEffect5.CheckState = CheckState.Checked Then
                        For i = 0 To 1.1 Step 0.1
                            CreatePic5.Opacity = i
                            CreatePic5.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                Else
                    If AddEffect5.CheckState = CheckState.Checked Then
                        For i = 90 To 0 Step -20
                            CreatePic5.Opacity = i / 100
                            CreatePic5.Refresh()
                            System.Threading.Thread.Sleep(20)
                        Next
                    End If
                    If IsNumeric(PicListTime13.Text) Then Timer201.Interval = CInt(PicListTime13.Text) * 1000
                    PictureListBox13.SelectedIndex += 1
                    TimesMovedb5.Text = TimesMovedb5.Text + 1
                    If AddEffect5.CheckState = CheckState.Checked Then
                        For i = 0 To 1.1 Step 0.1
                            CreatePic5.Opacity = i
                            CreatePic5.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                    End If
                End If

            End If

        Catch ex As Exception
            ' Undo a half-finished fade on CreatePic5 before wrapping or stopping.
            If AddEffect5.CheckState = CheckState.Checked Then CreatePic5.Opacity = 1
            Try
                If PiclistboxLbQty13.Text > 0 Then
                    If PicListRepeat2.Checked = True Then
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
    ''' First of a three-timer ring. It picks a random item of list 14, disables itself and starts
    ''' Timer203; Timer203 starts Timer204, and Timer204 starts this timer again. Only one of the
    ''' three is enabled at a time, so lists 14, 15 and 16 change in turn.
    ''' </summary>
    Public Sub Timer202_Tick(sender As System.Object, e As System.EventArgs) Handles Timer202.Tick
        Try


            ' This interval is the wait used when Timer204 next starts this timer, because the
            ' timer is disabled below before it can tick again.
            Timer202.Interval = 4000


            PiclistboxLbQty14.Text = PictureListBox14.Items.Count
            ' When the list is empty, CreatePic6 shows FinalArt2 and this timer stops without
            ' starting Timer203. The whole ring then halts until one of the three timers is
            ' started again.
            If PictureListBox14.Items.Count <= 0 Then

                CreatePic6.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer202.Stop()

            Else
                ' Disabling before handing over keeps this timer quiet until Timer204 restarts it.
                Timer202.Enabled = False

                PiclistboxLbQty14.Text = PictureListBox14.Items.Count
                Dim List3 As Integer 'Random Number  
                Dim nv6 As New Random(Guid.NewGuid().GetHashCode())
                ' The count was just copied into the label, so the index is always valid here: 3
                ' items give 0, 1 or 2.
                List3 = nv6.Next(0, PiclistboxLbQty14.Text)
                If PictureListBox14.Items.Count >= 2 Then
                    PictureListBox14.SelectedIndex = List3
                Else
                    PictureListBox14.SelectedIndex = List3
                End If
                ' Hands the ring over to list 15.
                Timer203.Start()
            End If
        Catch ex As Exception

            ' On an exception the ring is not passed on. This timer restarts itself with index 0
            ' selected, so list 14 runs again after its interval.
            If PiclistboxLbQty14.Text > 0 Then
                PictureListBox14.SelectedIndex = "0"
                PiclistboxLbQty14.Text = PictureListBox14.Items.Count
                Timer202.Start()
            Else
                CreatePic6.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer202.Stop()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Second timer of the ring, for list 15 and the CreatePic7 window. Timer202 starts it, and it
    ''' hands over to Timer204.
    ''' </summary>
    Public Sub Timer203_Tick(sender As System.Object, e As System.EventArgs) Handles Timer203.Tick
        Try

            Timer203.Interval = 4000


            PiclistboxLbQty15.Text = PictureListBox15.Items.Count
            If PictureListBox15.Items.Count <= 0 Then

                ' An empty list 15 shows FinalArt2 and stops the ring here, because Timer204 is
                ' never started.
                CreatePic7.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer203.Stop()

            Else
                Timer203.Enabled = False

                PiclistboxLbQty15.Text = PictureListBox15.Items.Count
                Dim List4 As Integer 'Random Number  
                Dim nv7 As New Random(Guid.NewGuid().GetHashCode())
                ' The label was refreshed just above, so the index is within range.
                List4 = nv7.Next(0, PiclistboxLbQty15.Text)
                If PictureListBox15.Items.Count >= 0 Then
                    PictureListBox15.SelectedIndex = List4
                Else
                    PictureListBox15.SelectedIndex = 0
                End If
                ' Hands the ring over to list 16.
                Timer204.Start()
            End If
        Catch ex As Exception

            ' Recovery restarts this timer on list 15 rather than moving on.
            If PiclistboxLbQty15.Text > 0 Then
                PictureListBox15.SelectedIndex = "0"
                PiclistboxLbQty15.Text = PictureListBox15.Items.Count
                Timer203.Start()
            Else
                CreatePic7.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer203.Stop()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Last timer of the ring, for list 16 and the CreatePic8 window. It closes the loop by
    ''' starting Timer202.
    ''' </summary>
    Public Sub Timer204_Tick(sender As System.Object, e As System.EventArgs) Handles Timer204.Tick
        Try
            ' With any of the three mix modes chosen in PelneliaSelect, list 16 holds for 8 seconds
            ' instead of 4, which slows the whole ring by that much.
            If PelneliaSelect.VideoMix.Checked = True Or PelneliaSelect.VideoDeskMix.Checked = True Or PelneliaSelect.DeskMix.Checked = True Then
                Timer204.Interval = 8000
            Else
                Timer204.Interval = 4000
            End If


            PiclistboxLbQty16.Text = PictureListBox16.Items.Count
            If PictureListBox16.Items.Count <= 0 Then

                ' An empty list 16 shows FinalArt2 and stops the ring, because Timer202 is not
                ' restarted.
                CreatePic8.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer204.Stop()

            Else
                Timer204.Enabled = False

                PiclistboxLbQty16.Text = PictureListBox16.Items.Count
                Dim List5 As Integer 'Random Number  
                Dim nv8 As New Random(Guid.NewGuid().GetHashCode())
                List5 = nv8.Next(0, PiclistboxLbQty16.Text)
                If PictureListBox16.Items.Count >= 0 Then
                    PictureListBox16.SelectedIndex = List5
                Else
                    PictureListBox16.SelectedIndex = 0
                End If
                ' Closes the ring. When Timer204 ticks at 0 s, Timer202 ticks at 4 s and Timer203
                ' at 8 s; Timer204 then ticks at 12 s, or at 16 s when its 8000 ms interval was
                ' chosen.
                Timer202.Start()
            End If
        Catch ex As Exception

            ' Recovery restarts this timer on list 16 with index 0 selected instead of passing the
            ' ring on.
            If PiclistboxLbQty16.Text > 0 Then
                PictureListBox16.SelectedIndex = "0"
                PiclistboxLbQty16.Text = PictureListBox16.Items.Count
                Timer204.Start()
            Else
                CreatePic8.CreatePictureBox1.Image = My.Resources.FinalArt2
                Timer204.Stop()
            End If
        End Try
    End Sub
End Class

' Two groups of handlers drive picture slideshows on the form. The check handlers for selectors 9
' to 16 fill in a default display time when the matching time box is blank. When pop-outs are
' extended, they show the matching pop-out form and enable its effect box. They then start or stop
' the scroll, shrink and grow timers to match three shared check boxes. The tick handlers for
' Timer189 to Timer192 move picture lists 2 to 5 one step per interval, in order or at random, and
' count each move. Reaching the end of a list, or any other error in a tick, falls into a catch
' that either rewinds the list or stops that list's timer. Every handler swallows its exceptions,
' so a failure can leave controls partly updated with no message.
Option Compare Text
Imports System.IO.File
Imports System.Security.AccessControl
Imports System.Data.OleDb
Imports System.Threading.Thread
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selector 9 drives pop-out 1 (CreatePic1, AddEffect1) and Timers 245, 261 and 277. The
    ''' handlers after it keep this layout shifted by one, so selector 12 maps to CreatePic4,
    ''' AddEffect4, Timer248, Timer264 and Timer280. Both branches do the same work, except that the
    ''' blank-time branch first writes a default and shows the pop-out only when it is hidden.
    ''' </summary>
    Public Sub PicChngeSel9_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel9.CheckedChanged
        Try
            ' The default is written only when the box is blank. A box holding any other text,
            ' even text that is not a number, is left as it is.
            If PicListTime9.Text = "" Then
                PicListTime9.Text = "7"
                ' The pop-out and the effect box are changed only while this selector is checked.
                ' Unchecking it leaves CreatePic1 open and AddEffect1 in whatever state it already
                ' had.
                If PicChngeSel9.CheckState = CheckState.Checked Then
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        ' The Then part is empty on purpose, so Show is called only when the
                        ' pop-out is hidden.
                        If CreatePic1.Visible = True Then
                        Else
                            CreatePic1.Show()
                        End If
                        AddEffect1.Enabled = True
                    Else
                        ' With pop-outs not extended, the effect box is both cleared and disabled,
                        ' so AddEffect1 cannot stay checked while it is out of use.
                        AddEffect1.CheckState = CheckState.Unchecked
                        AddEffect1.Enabled = False
                    End If
                End If
                ' These three timers follow the shared check boxes, not this selector. They are
                ' started or stopped even when PicChngeSel9 has just been unchecked.
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer245.Start()
                Else
                    Timer245.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer261.Start()
                Else
                    Timer261.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer277.Start()
                Else
                    Timer277.Stop()
                End If
            Else
                ' Same steps as the blank-time branch, with the existing time text kept.
                If PicChngeSel9.CheckState = CheckState.Checked Then
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        ' Unlike the blank-time branch, Show is called here without first checking
                        ' Visible.
                        CreatePic1.Show()
                        AddEffect1.Enabled = True
                    Else
                        AddEffect1.CheckState = CheckState.Unchecked
                        AddEffect1.Enabled = False
                    End If
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer245.Start()
                Else
                    Timer245.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer261.Start()
                Else
                    Timer261.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer277.Start()
                Else
                    Timer277.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selector 10 adds a timer of its own, Timer198, which runs only while PicChngeSel10 is
    ''' checked. Selectors 11 to 13 do the same with Timer199 to Timer201; selectors 9 and 14 to 16
    ''' have no such timer.
    ''' </summary>
    Public Sub PicChngeSel10_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel10.CheckedChanged
        Try
            If PicListTime10.Text = "" Then
                ' The defaults differ per selector: selectors 9 to 16 get 7, 6, 7, 8, 9, 10, 11
                ' and 12.
                PicListTime10.Text = "6"
                If PicChngeSel10.CheckState = CheckState.Checked Then
                    ' Timer198 is started before the pop-out check, so it runs even when
                    ' ExtendPicsToPopOuts is off.
                    Timer198.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        If CreatePic2.Visible = True Then
                        Else
                            CreatePic2.Show()
                        End If
                        AddEffect2.Enabled = True
                    Else
                        AddEffect2.CheckState = CheckState.Unchecked
                        AddEffect2.Enabled = False
                    End If
                Else
                    ' Unchecking the selector stops its own timer. The shared-box timers below are
                    ' still set as usual.
                    Timer198.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer246.Start()
                Else
                    Timer246.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer262.Start()
                Else
                    Timer262.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer278.Start()
                Else
                    Timer278.Stop()
                End If

            Else
                If PicChngeSel10.CheckState = CheckState.Checked Then
                    Timer198.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        CreatePic2.Show()
                        AddEffect2.Enabled = True
                    Else
                        AddEffect2.CheckState = CheckState.Unchecked
                        AddEffect2.Enabled = False
                    End If
                Else
                    ' The non-blank branch stops Timer198 in the same way, so the list timer
                    ' always tracks the selector whatever the time text holds.
                    Timer198.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer246.Start()
                Else
                    Timer246.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer262.Start()
                Else
                    Timer262.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer278.Start()
                Else
                    Timer278.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as selector 10 with index 3: pop-out CreatePic3, effect box AddEffect3, list timer
    ''' Timer199, and shared-box Timers 247, 263 and 279.
    ''' </summary>
    Public Sub PicChngeSel11_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel11.CheckedChanged
        Try
            If PicListTime11.Text = "" Then
                PicListTime11.Text = "7"
                If PicChngeSel11.CheckState = CheckState.Checked Then
                    Timer199.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        If CreatePic3.Visible = True Then
                        Else
                            CreatePic3.Show()
                        End If
                        AddEffect3.Enabled = True
                    Else
                        AddEffect3.CheckState = CheckState.Unchecked
                        AddEffect3.Enabled = False
                    End If
                Else
                    Timer199.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer247.Start()
                Else
                    Timer247.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer263.Start()
                Else
                    Timer263.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer279.Start()
                Else
                    Timer279.Stop()
                End If
            Else
                If PicChngeSel11.CheckState = CheckState.Checked Then
                    Timer199.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        CreatePic3.Show()
                        AddEffect3.Enabled = True
                    Else
                        AddEffect3.CheckState = CheckState.Unchecked
                        AddEffect3.Enabled = False
                    End If
                Else
                    Timer199.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer247.Start()
                Else
                    Timer247.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer263.Start()
                Else
                    Timer263.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer279.Start()
                Else
                    Timer279.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as selector 10 with index 4: CreatePic4, AddEffect4, Timer200, and Timers 248, 264 and
    ''' 280. Its blank-time default is "8".
    ''' </summary>
    Public Sub PicChngeSel12_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel12.CheckedChanged
        Try
            If PicListTime12.Text = "" Then
                PicListTime12.Text = "8"
                If PicChngeSel12.CheckState = CheckState.Checked Then
                    Timer200.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        If CreatePic4.Visible = True Then
                        Else
                            CreatePic4.Show()
                        End If
                        AddEffect4.Enabled = True
                    Else
                        AddEffect4.CheckState = CheckState.Unchecked
                        AddEffect4.Enabled = False
                    End If
                Else
                    Timer200.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer248.Start()
                Else
                    Timer248.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer264.Start()
                Else
                    Timer264.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer280.Start()
                Else
                    Timer280.Stop()
                End If
            Else
                If PicChngeSel12.CheckState = CheckState.Checked Then
                    Timer200.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        CreatePic4.Show()
                        AddEffect4.Enabled = True
                    Else
                        AddEffect4.CheckState = CheckState.Unchecked
                        AddEffect4.Enabled = False
                    End If
                Else
                    Timer200.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer248.Start()
                Else
                    Timer248.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer264.Start()
                Else
                    Timer264.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer280.Start()
                Else
                    Timer280.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same as selector 10 with index 5: CreatePic5, AddEffect5, Timer201, and Timers 249, 265 and
    ''' 281. Its blank-time default is "9".
    ''' </summary>
    Public Sub PicChngeSel13_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel13.CheckedChanged
        Try
            If PicListTime13.Text = "" Then
                PicListTime13.Text = "9"
                If PicChngeSel13.CheckState = CheckState.Checked Then
                    Timer201.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        If CreatePic5.Visible = True Then
                        Else
                            CreatePic5.Show()
                        End If
                        AddEffect5.Enabled = True
                    Else
                        AddEffect5.CheckState = CheckState.Unchecked
                        AddEffect5.Enabled = False
                    End If
                Else
                    Timer201.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer249.Start()
                Else
                    Timer249.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer265.Start()
                Else
                    Timer265.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer281.Start()
                Else
                    Timer281.Stop()
                End If
            Else
                If PicChngeSel13.CheckState = CheckState.Checked Then
                    Timer201.Start()
                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        CreatePic5.Show()
                        AddEffect5.Enabled = True
                    Else
                        AddEffect5.CheckState = CheckState.Unchecked
                        AddEffect5.Enabled = False
                    End If
                Else
                    Timer201.Stop()
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer249.Start()
                Else
                    Timer249.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer265.Start()
                Else
                    Timer265.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer281.Start()
                Else
                    Timer281.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selector 14 has no list timer of its own and drives CreatePic6, AddEffect6 and Timers 250,
    ''' 266 and 282. When the scroll box is not checked, it also writes Unchecked back to
    ''' FotoScrollingChk2.
    ''' </summary>
    Public Sub PicChngeSel14_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel14.CheckedChanged
        Try
            If PicListTime14.Text = "" Then
                PicListTime14.Text = "10"
                If PicChngeSel14.CheckState = CheckState.Checked Then

                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        If CreatePic6.Visible = True Then
                        Else
                            CreatePic6.Show()
                        End If
                        AddEffect6.Enabled = True
                    Else
                        AddEffect6.CheckState = CheckState.Unchecked
                        AddEffect6.Enabled = False
                    End If
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer250.Start()
                Else
                    ' The box already reads as not Checked here, so this write changes something
                    ' only when the box is Indeterminate. In that case it turns the box Unchecked,
                    ' which raises that box's own change events before Timer250 is stopped.
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer250.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer266.Start()
                Else
                    Timer266.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer282.Start()
                Else
                    Timer282.Stop()
                End If
            Else
                If PicChngeSel14.CheckState = CheckState.Checked Then

                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        CreatePic6.Show()
                        AddEffect6.Enabled = True
                    Else
                        AddEffect6.CheckState = CheckState.Unchecked
                        AddEffect6.Enabled = False
                    End If
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer250.Start()
                Else
                    ' Same write as in the blank-time branch, with the same effect on an
                    ' Indeterminate box.
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer250.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer266.Start()
                Else
                    Timer266.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer282.Start()
                Else
                    Timer282.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selector 15 follows selector 14 (CreatePic7, AddEffect7, Timers 251, 267 and 283) but never
    ''' rewrites FotoScrollingChk2.
    ''' </summary>
    Public Sub PicChngeSel15_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel15.CheckedChanged
        Try
            If PicListTime15.Text = "" Then
                PicListTime15.Text = "11"
                If PicChngeSel15.CheckState = CheckState.Checked Then

                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        If CreatePic7.Visible = True Then
                        Else
                            CreatePic7.Show()
                        End If
                        AddEffect7.Enabled = True
                    Else
                        AddEffect7.CheckState = CheckState.Unchecked
                        AddEffect7.Enabled = False
                    End If
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer251.Start()
                Else
                    Timer251.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer267.Start()
                Else
                    Timer267.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer283.Start()
                Else
                    Timer283.Stop()
                End If
            Else
                If PicChngeSel15.CheckState = CheckState.Checked Then

                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        CreatePic7.Show()
                        AddEffect7.Enabled = True
                    Else
                        AddEffect7.CheckState = CheckState.Unchecked
                        AddEffect7.Enabled = False
                    End If
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer251.Start()
                Else
                    Timer251.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer267.Start()
                Else
                    Timer267.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer283.Start()
                Else
                    Timer283.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selector 16 follows selector 14 with CreatePic8, AddEffect8 and Timers 252, 268 and 284. It
    ''' rewrites FotoScrollingChk2 in both branches when that box is not checked.
    ''' </summary>
    Public Sub PicChngeSel16_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel16.CheckedChanged
        Try
            If PicListTime16.Text = "" Then
                PicListTime16.Text = "12"
                If PicChngeSel16.CheckState = CheckState.Checked Then

                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        If CreatePic8.Visible = True Then
                        Else
                            CreatePic8.Show()
                        End If
                        AddEffect8.Enabled = True
                    Else
                        AddEffect8.CheckState = CheckState.Unchecked
                        AddEffect8.Enabled = False
                    End If
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer252.Start()
                Else
                    ' As in selector 14, this only matters when FotoScrollingChk2 is
                    ' Indeterminate.
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer252.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer268.Start()
                Else
                    Timer268.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer284.Start()
                Else
                    Timer284.Stop()
                End If
            Else
                If PicChngeSel16.CheckState = CheckState.Checked Then

                    If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                        CreatePic8.Show()
                        AddEffect8.Enabled = True
                    Else
                        AddEffect8.CheckState = CheckState.Unchecked
                        AddEffect8.Enabled = False
                    End If
                End If
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer252.Start()
                Else
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer252.Stop()
                End If
                If PicShrinkSizeChk2.CheckState = CheckState.Checked Then
                    Timer268.Start()
                Else
                    Timer268.Stop()
                End If
                If PictureGroSizingChk2.CheckState = CheckState.Checked Then
                    Timer284.Start()
                Else
                    Timer284.Stop()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Timer189 moves picture list 2 while PicChngeSel2 is checked. When the selector is unchecked,
    ''' a tick does nothing but the timer keeps running. The random and repeat boxes,
    ''' RandomPicMvmnts1 and PicListRepeat1, are shared with the handlers for lists 3 to 5.
    ''' </summary>
    Public Sub Timer189_Tick(sender As Object, e As EventArgs) Handles Timer189.Tick
        Dim stp As Integer
        Try
            If PicChngeSel2.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    ' The display time is in seconds, so "7" becomes an interval of 7000 ms. Text
                    ' that is not numeric keeps the previous interval, and the new interval is set
                    ' before the move, so it applies from the next tick on.
                    If IsNumeric(PicListTime2.Text) Then Timer189.Interval = CInt(PicListTime2.Text) * 1000
                    ' A new generator is seeded from a fresh Guid's hash on each tick. This keeps
                    ' back-to-back ticks from sharing a seed.
                    Dim Random As New System.Random(Guid.NewGuid().GetHashCode())
                    ' The count text is converted to Integer without an explicit cast. Next
                    ' excludes its upper bound, so a count of "5" gives an stp from 0 to 4. The
                    ' same picture can be picked twice in a row, and that move is still counted.
                    stp = Random.Next(0, PiclistboxLbQty2.Text)
                    PictureListBox2.SelectedIndex = stp
                    ' The text is converted to a number before 1 is added, so "3" becomes 4. The
                    ' count rises only after the selection has succeeded, so a failed move is
                    ' never counted.
                    TimesMoved2.Text = TimesMoved2.Text + 1
                Else
                    If IsNumeric(PicListTime2.Text) Then Timer189.Interval = CInt(PicListTime2.Text) * 1000
                    ' From -1 (nothing selected) this selects the first item. From the last item
                    ' it asks for index Items.Count, which the list box rejects with an exception,
                    ' and that sends control to the end-of-list handling in the catch.
                    PictureListBox2.SelectedIndex = PictureListBox2.SelectedIndex + 1
                    TimesMoved2.Text = TimesMoved2.Text + 1
                End If
            End If
        Catch
            ' Any failure in the tick lands here, not only reaching the end of the list. A display
            ' time below 1 second, a count larger than the list, or a
            ' TimesMoved2 that is not a number all end up here too.
            Try
                ' The count text is compared with 0 as a number. A blank or non-numeric count
                ' throws into the inner catch, and a count of zero or less does nothing. In both
                ' cases the timer keeps running, so each later tick fails the same way.
                If PiclistboxLbQty2.Text > 0 Then
                    ' One repeat box decides the end-of-list behaviour for lists 2 to 5 together.
                    If PicListRepeat1.CheckState = CheckState.Checked Then
                        ' With 4 items and index 3 selected, the tick asks for index 4 and lands
                        ' here. With repeat checked, the list goes back to index 0 and the count
                        ' is rewritten as "4".
                        PictureListBox2.SelectedIndex = 0
                        ' The count is refreshed from the list itself, so items added or removed
                        ' since it was last written set the range for the next random pick.
                        PiclistboxLbQty2.Text = PictureListBox2.Items.Count
                        ' This path never stopped the timer, so Start leaves it running and the
                        ' next tick continues from the first picture.
                        Timer189.Start()
                    Else
                        ' Without repeat, the slideshow for list 2 ends here. It runs again only
                        ' when something else restarts Timer189.
                        Timer189.Stop()
                    End If
                End If
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Same as Timer189 but for list 3, gated by PicChngeSel3 and timed by PicListTime3, with moves
    ''' counted in TimesMoved3.
    ''' </summary>
    Public Sub Timer190_Tick(sender As Object, e As EventArgs) Handles Timer190.Tick
        Dim stp As Integer
        Try
            If PicChngeSel3.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    If IsNumeric(PicListTime3.Text) Then Timer190.Interval = CInt(PicListTime3.Text) * 1000
                    Dim Random As New System.Random(Guid.NewGuid().GetHashCode())
                    ' As for list 2, a count of "5" gives an index from 0 to 4, and a count larger
                    ' than the list throws into the catch.
                    stp = Random.Next(0, PiclistboxLbQty3.Text)
                    PictureListBox3.SelectedIndex = stp
                    TimesMoved3.Text = TimesMoved3.Text + 1
                Else
                    If IsNumeric(PicListTime3.Text) Then Timer190.Interval = CInt(PicListTime3.Text) * 1000
                    ' Moving past the last item throws, and that is how the end of list 3 is
                    ' detected.
                    PictureListBox3.SelectedIndex = PictureListBox3.SelectedIndex + 1
                    TimesMoved3.Text = TimesMoved3.Text + 1
                End If
            End If
        Catch
            ' The nested try keeps a bad count from escaping the handler. Without it, a second
            ' error while rewinding would leave the tick unhandled.
            Try
                ' A count of zero or less, or one that is not a number, leaves Timer190 running
                ' without a rewind.
                If PiclistboxLbQty3.Text > 0 Then
                    If PicListRepeat1.CheckState = CheckState.Checked Then
                        ' Rewinding resets both the selection and the count, so random and
                        ' in-order moves restart from the whole list.
                        PictureListBox3.SelectedIndex = 0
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
    ''' Same as Timer189 but for list 4, gated by PicChngeSel4 and timed by PicListTime4.
    ''' </summary>
    Public Sub Timer191_Tick(sender As Object, e As EventArgs) Handles Timer191.Tick
        Dim stp As Integer
        Try
            If PicChngeSel4.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    ' A blank PicListTime4 keeps the old interval, because IsNumeric rejects it.
                    If IsNumeric(PicListTime4.Text) Then Timer191.Interval = CInt(PicListTime4.Text) * 1000
                    Dim Random As New System.Random(Guid.NewGuid().GetHashCode())
                    stp = Random.Next(0, PiclistboxLbQty4.Text)
                    PictureListBox4.SelectedIndex = stp
                    TimesMoved4.Text = TimesMoved4.Text + 1
                Else
                    If IsNumeric(PicListTime4.Text) Then Timer191.Interval = CInt(PicListTime4.Text) * 1000
                    ' At the last item, this write throws and hands control to the rewind-or-stop
                    ' logic below.
                    PictureListBox4.SelectedIndex = PictureListBox4.SelectedIndex + 1
                    TimesMoved4.Text = TimesMoved4.Text + 1
                End If
            End If
        Catch
            Try
                If PiclistboxLbQty4.Text > 0 Then
                    ' Because the repeat box is shared, rewinding list 4 also depends on the same
                    ' box that controls lists 2, 3 and 5.
                    If PicListRepeat1.CheckState = CheckState.Checked Then
                        PictureListBox4.SelectedIndex = 0
                        PiclistboxLbQty4.Text = PictureListBox4.Items.Count
                        Timer191.Start()
                    Else
                        ' Stopping ends only this list's slideshow. The other list timers are not
                        ' touched.
                        Timer191.Stop()
                    End If
                End If
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Same as Timer189 but for list 5, gated by PicChngeSel5 and timed by PicListTime5, with moves
    ''' counted in TimesMoved5.
    ''' </summary>
    Public Sub Timer192_Tick(sender As Object, e As EventArgs) Handles Timer192.Tick
        Dim stp As Integer
        Try
            If PicChngeSel5.CheckState = CheckState.Checked Then
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    If IsNumeric(PicListTime5.Text) Then Timer192.Interval = CInt(PicListTime5.Text) * 1000
                    Dim Random As New System.Random(Guid.NewGuid().GetHashCode())
                    ' Random mode reads the count box, not Items.Count, so a stale count can pick
                    ' an index outside the current list and fall into the catch.
                    stp = Random.Next(0, PiclistboxLbQty5.Text)
                    PictureListBox5.SelectedIndex = stp
                    TimesMoved5.Text = TimesMoved5.Text + 1
                Else
                    If IsNumeric(PicListTime5.Text) Then Timer192.Interval = CInt(PicListTime5.Text) * 1000
                    PictureListBox5.SelectedIndex = PictureListBox5.SelectedIndex + 1
                    TimesMoved5.Text = TimesMoved5.Text + 1
                End If
            End If
        Catch
            Try
                ' A positive count is needed before rewinding. An empty list with a zero count is
                ' left alone.
                If PiclistboxLbQty5.Text > 0 Then
                    If PicListRepeat1.CheckState = CheckState.Checked Then
                        PictureListBox5.SelectedIndex = 0
                        ' After the rewind, the count box again matches the list's actual size.
                        PiclistboxLbQty5.Text = PictureListBox5.Items.Count
                        Timer192.Start()
                    Else
                        ' Without repeat, Timer192 stops, and the last picture shown stays
                        ' selected.
                        Timer192.Stop()
                    End If
                End If
            Catch
            End Try
        End Try
    End Sub
End Class

' Runs a form that plays a playlist in a media player and shows pictures that can be dragged,
' resized and filled by dropping image files. Add and drop fill MainListBox1, and each change
' copies the item count into MainListBoxQty, whose text then bounds random picks and next-item
' checks, so the two must stay in step. Play and double-click load the selected item and start
' Timer154, which picks the next item once the player stops, and Timer155, which drives the
' progress bar. Stop, Forward and Backward stop both timers before clearing the URL. All drag and
' resize handlers share _mouseDown and mPrevPos, and the widget double-clicks hand off to CPlayer
' and the CreatePic forms. Option Compare Text makes string-to-string comparisons here
' case-insensitive.
Option Compare Text

Imports WMPLib

Partial Public Class Screener
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' The two steps run independently. If CPlayer's Programming and PictureCollage5 boxes are
  ''' checked and TAtextOptInput5 has text, CPlayer.TactCodePlay5 runs. Then, if ActivateDSound is
  ''' checked, CPlayer.CreateListBox5's selected item plays on CreatePic13's player at
  ''' SoundMediaTrackBar5's volume, and CPlayer's Timer114 and Timer122 start. Widgets 6 to 8 repeat
  ''' this with the next-numbered controls.
  ''' </summary>
  Private Sub Widget5_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Widget5.MouseDoubleClick

    Try
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.Programming.CheckState = CheckState.Checked Then
        If CPlayer.PictureCollage5.CheckState = CheckState.Checked Then
          If CPlayer.TAtextOptInput5.Text <> "" Then
            CPlayer.TactCodePlay5()
          End If
        End If
      End If
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.ActivateDSound.Checked = True Then
        Try
          ' Exit Sub leaves the whole handler, not just the inner Try, but the first step has
          ' already run by then.
          If CPlayer.CreateListBox5.SelectedIndex < 0 Then
            Exit Sub
          End If

          ' The volume is set before the URL, so the item starts at the track bar's level when
          ' loading the URL begins playback.
          CreatePic13.AxWindowsMediaPlayer1.settings.volume = CPlayer.SoundMediaTrackBar5.Value
          ' SelectedItem is an Object, and Option Strict Off converts it to the URL string.
          CreatePic13.AxWindowsMediaPlayer1.URL = CPlayer.CreateListBox5.SelectedItem
          CPlayer.Timer114.Start()
          CPlayer.Timer122.Start()

        Catch

        End Try
      End If

    Catch ex As Exception

    End Try

  End Sub


  ''' <summary>
  ''' Only in widget resize mode (WidgetPicRbtn) does a press set _mouseDown, which MouseMove reads
  ''' to resize instead of only changing the cursor. _mouseDown is shared by every resizable control
  ''' in the form, so a release on any of them clears it for all.
  ''' </summary>
  Private Sub Widget5_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget5.MouseDown
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        _mouseDown = True
        Widget5.Cursor = Cursors.HSplit
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' In resize mode, the width and height follow the pointer, because e.X and e.Y are measured from
  ''' the widget's own top-left corner. For example, a pointer at (120, 80) makes the widget 120 by
  ''' 80.
  ''' </summary>
  Private Sub Widget5_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget5.MouseMove

    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        If _mouseDown Then
          Widget5.Width = e.X
        ElseIf e.X >= Widget5.Width - 3 Then
          Widget5.Cursor = Cursors.VSplit
        Else
          ' Unqualified cursor is the form's own Cursor property, so the widget takes whatever
          ' cursor the form has.
          Widget5.Cursor = cursor
        End If

        If _mouseDown Then
          Widget5.Height = e.Y
        ElseIf e.Y >= Widget5.Height - 3 Then
          Widget5.Cursor = Cursors.HSplit
        ElseIf e.X < Widget5.Width - 3 Then
          Widget5.Cursor = cursor
        End If

        ' Leaving here keeps resize mode from also moving the widget.
        Exit Sub
      End If
      Dim vOffset As Size
      ' mPrevPos holds the pointer position from the previous move, in the control's coordinates.
      ' For example, with prev at (10,10) and the pointer at (15,12), the offset is (5,2).
      vOffset = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then

        ' Moving the widget by the offset shifts its coordinate frame, so the pointer now sits at
        ' e minus the offset inside it. Storing that point keeps the grab point under the pointer.
        ' In the example above, prev stays (10,10).
        Widget5.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        ' Without the left button, prev simply tracks the pointer, so the first drag step measures
        ' from the last hover position.
        mPrevPos = e.Location
      End If

    Catch


    End Try
  End Sub

  ''' <summary>
  ''' One handler serves Widget6, ScreenPic, ScrnMovPicGadget and Pic1 to Pic8. sender is late-bound
  ''' under Option Strict Off, so ImageLocation is set on whichever box received the drop.
  ''' </summary>
  Private Sub Widget6_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Widget6.DragDrop, _
    ScreenPic.DragDrop, ScrnMovPicGadget.DragDrop, Pic1.DragDrop, Pic2.DragDrop, Pic3.DragDrop, Pic4.DragDrop, _
    Pic5.DragDrop, Pic6.DragDrop, Pic7.DragDrop, Pic8.DragDrop
    Try

      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
        Dim myFiles() As String
        myFiles = e.Data.GetData(DataFormats.FileDrop)
        ' Only the first dropped path is used; any other files in the same drop are ignored.
        Dim myFiles0 As String = myFiles(0)
        sender.ImageLocation = myFiles0

      End If
    Catch ex As Exception

    End Try
  End Sub

  ''' <summary>
  ''' Without an Effect set here, WinForms refuses the drop and DragDrop never fires. Only file
  ''' drops are accepted.
  ''' </summary>
  Private Sub Widget6_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Widget6.DragEnter, _
    ScreenPic.DragEnter, ScrnMovPicGadget.DragEnter, Pic1.DragEnter, Pic2.DragEnter, Pic3.DragEnter, Pic4.DragEnter, _
    Pic5.DragEnter, Pic6.DragEnter, Pic7.DragEnter, Pic8.DragEnter
    Try

      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
        e.Effect = DragDropEffects.All
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' Same pattern as Widget5, using PictureCollage6, TAtextOptInput6, TactCodePlay6,
  ''' CreateListBox6, SoundMediaTrackBar6, CreatePic14's player and CPlayer's Timer115 and Timer123.
  ''' </summary>
  Private Sub Widget6_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Widget6.MouseDoubleClick
    Try
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.Programming.CheckState = CheckState.Checked Then
        If CPlayer.PictureCollage6.CheckState = CheckState.Checked Then
          If CPlayer.TAtextOptInput6.Text <> "" Then
            CPlayer.TactCodePlay6()
          End If
        End If
      End If
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.ActivateDSound.Checked = True Then
        Try
          If CPlayer.CreateListBox6.SelectedIndex < 0 Then
            Exit Sub
          End If

          CreatePic14.AxWindowsMediaPlayer1.settings.volume = CPlayer.SoundMediaTrackBar6.Value
          CreatePic14.AxWindowsMediaPlayer1.URL = CPlayer.CreateListBox6.SelectedItem
          CPlayer.Timer115.Start()
          CPlayer.Timer123.Start()

        Catch

        End Try
      End If

    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Same press handling as Widget5. It sets the shared _mouseDown only in widget resize mode.
  ''' </summary>
  Private Sub Widget6_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget6.MouseDown
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        _mouseDown = True
        Widget6.Cursor = Cursors.HSplit
      End If
    Catch

    End Try
  End Sub
  ''' <summary>
  ''' Same resize-or-drag logic as Widget5, applied to Widget6, with the 3-pixel edge zone.
  ''' </summary>
  Private Sub Widget6_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget6.MouseMove
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        If _mouseDown Then
          Widget6.Width = e.X
        ElseIf e.X >= Widget6.Width - 3 Then
          Widget6.Cursor = Cursors.VSplit
        Else
          Widget6.Cursor = cursor
        End If

        If _mouseDown Then
          Widget6.Height = e.Y
        ElseIf e.Y >= Widget6.Height - 3 Then
          Widget6.Cursor = Cursors.HSplit
        ElseIf e.X < Widget6.Width - 3 Then
          Widget6.Cursor = cursor
        End If

        Exit Sub
      End If
      Dim vOffset As Size
      vOffset = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then

        Widget6.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If

    Catch


    End Try
  End Sub

  ''' <summary>
  ''' Unlike the shared handler, this one serves only Widget7 and writes to it directly instead of
  ''' through sender.
  ''' </summary>
  Private Sub Widget7_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Widget7.DragDrop

    Try

      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
        Dim myFiles() As String
        myFiles = e.Data.GetData(DataFormats.FileDrop)
        Dim myFiles0 As String = myFiles(0)
        Widget7.ImageLocation = myFiles0

      End If
    Catch ex As Exception

    End Try
  End Sub

  Private Sub Widget7_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Widget7.DragEnter
    Try
      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
        e.Effect = DragDropEffects.All
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' Same pattern as Widget5, using the number-7 controls, CreatePic15's player and CPlayer's
  ''' Timer116 and Timer124.
  ''' </summary>
  Private Sub Widget7_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Widget7.MouseDoubleClick
    Try
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.Programming.CheckState = CheckState.Checked Then
        If CPlayer.PictureCollage7.CheckState = CheckState.Checked Then
          If CPlayer.TAtextOptInput7.Text <> "" Then
            CPlayer.TactCodePlay7()
          End If
        End If
      End If
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.ActivateDSound.Checked = True Then
        Try
          If CPlayer.CreateListBox7.SelectedIndex < 0 Then
            Exit Sub
          End If

          CreatePic15.AxWindowsMediaPlayer1.settings.volume = CPlayer.SoundMediaTrackBar7.Value
          CreatePic15.AxWindowsMediaPlayer1.URL = CPlayer.CreateListBox7.SelectedItem
          CPlayer.Timer116.Start()
          CPlayer.Timer124.Start()

        Catch

        End Try
      End If

    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Same press handling as Widget5, for Widget7.
  ''' </summary>
  Private Sub Widget7_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget7.MouseDown
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        _mouseDown = True
        Widget7.Cursor = Cursors.HSplit
      End If
    Catch

    End Try
  End Sub
  ''' <summary>
  ''' Same resize-or-drag logic as Widget5, for Widget7.
  ''' </summary>
  Private Sub Widget7_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget7.MouseMove
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        If _mouseDown Then
          Widget7.Width = e.X
        ElseIf e.X >= Widget7.Width - 3 Then
          Widget7.Cursor = Cursors.VSplit
        Else
          Widget7.Cursor = cursor
        End If

        If _mouseDown Then
          Widget7.Height = e.Y
        ElseIf e.Y >= Widget7.Height - 3 Then
          Widget7.Cursor = Cursors.HSplit
        ElseIf e.X < Widget7.Width - 3 Then
          Widget7.Cursor = cursor
        End If

        Exit Sub
      End If
      Dim vOffset As Size
      vOffset = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then

        Widget7.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If

    Catch


    End Try
  End Sub

  ''' <summary>
  ''' Loads the first dropped file into Widget8, as Widget7's handler does.
  ''' </summary>
  Private Sub Widget8_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Widget8.DragDrop

    Try

      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
        Dim myFiles() As String
        myFiles = e.Data.GetData(DataFormats.FileDrop)
        Dim myFiles0 As String = myFiles(0)
        Widget8.ImageLocation = myFiles0

      End If
    Catch ex As Exception

    End Try

  End Sub

  Private Sub Widget8_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Widget8.DragEnter
    Try
      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
        e.Effect = DragDropEffects.All
      End If
    Catch

    End Try

  End Sub
  ''' <summary>
  ''' Same pattern as Widget5, using the number-8 controls and CPlayer's Timer117 and Timer125. Here
  ''' the player on CreatePic16 is reached as cmplayer1, not AxWindowsMediaPlayer1.
  ''' </summary>
  Private Sub Widget8_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Widget8.MouseDoubleClick
    Try
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.Programming.CheckState = CheckState.Checked Then
        If CPlayer.PictureCollage8.CheckState = CheckState.Checked Then
          If CPlayer.TAtextOptInput8.Text <> "" Then
            CPlayer.TactCodePlay8()
          End If
        End If
      End If
      '############################ACTIVATE TAC CODE##############################################################
      If CPlayer.ActivateDSound.Checked = True Then
        Try
          If CPlayer.CreateListBox8.SelectedIndex < 0 Then
            Exit Sub
          End If
          CreatePic16.cmplayer1.settings.volume = CPlayer.SoundMediaTrackBar8.Value
          CreatePic16.cmplayer1.URL = CPlayer.CreateListBox8.SelectedItem
          CPlayer.Timer117.Start()
          CPlayer.Timer125.Start()

        Catch

        End Try
      End If

    Catch ex As Exception

    End Try

  End Sub

  Private Sub Widget8_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget8.MouseDown
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        _mouseDown = True
        Widget8.Cursor = Cursors.HSplit
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' Same resize-or-drag logic as Widget5, for Widget8.
  ''' </summary>
  Private Sub Widget8_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget8.MouseMove
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then

        If _mouseDown Then
          Widget8.Width = e.X
        ElseIf e.X >= Widget8.Width - 3 Then
          Widget8.Cursor = Cursors.VSplit
        Else
          Widget8.Cursor = cursor
        End If

        If _mouseDown Then
          Widget8.Height = e.Y
        ElseIf e.Y >= Widget8.Height - 3 Then
          Widget8.Cursor = Cursors.HSplit
        ElseIf e.X < Widget8.Width - 3 Then
          Widget8.Cursor = cursor
        End If

        Exit Sub
      End If
      Dim vOffset As Size
      vOffset = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then

        Widget8.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If

    Catch


    End Try
  End Sub

  ''' <summary>
  ''' One release handler serves Widgets 5 to 8. It clears _mouseDown only in widget mode and leaves
  ''' the cursor as the last move set it.
  ''' </summary>
  Private Sub Widget5_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Widget5.MouseUp, _
    Widget6.MouseUp, Widget7.MouseUp, Widget8.MouseUp
    Try
      If PictureFrameSizer.WidgetPicRbtn.Checked = True Then
        _mouseDown = False
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' Drags ConfigPanel with the same offset method as the widgets. There is no resize mode for the
  ''' panel.
  ''' </summary>
  Private Sub ConfigPanel_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ConfigPanel.MouseMove
    Try

      Dim vOffset As Size
      vOffset = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then

        ConfigPanel.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If
    Catch


    End Try

  End Sub

  Private Sub ScreenPic_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
    Handles ScreenPic.MouseDoubleClick
    Try
      PlayerPanel.Visible = True
    Catch ex As Exception

    End Try
  End Sub

  ''' <summary>
  ''' Play shows the player filling the screen, hides the picture and browser, and enables Menu's
  ''' Unpause2. With random on, it first picks a random index. Both the repeat and the non-repeat
  ''' branches then load the selected item at the track bar volume and start Timer154 and Timer155.
  ''' The only difference is that the Else branch hides WebBrowser1 again.
  ''' </summary>
  Private Sub MainPlay_Click(sender As Object, e As System.EventArgs) Handles MainPlay.Click
    '##########################PLAY*Cmdbutton*PRESSED############################################

    Try
      MainCmMediaPlayer.Dock = DockStyle.Fill
      MainCmMediaPlayer.Visible = True
      ScreenPic.Dock = DockStyle.None
      ScreenPic.Visible = False
      WebBrowser1.Dock = DockStyle.None
      WebBrowser1.Visible = False

      Dim selector As Integer
      selector = MainListBox1.SelectedIndex

      My.Forms.Menu.Unpause2.Enabled = True

      If RandmMPSelChk.CheckState = CheckState.Checked Then
        ' Seeding from a new Guid's hash gives a different sequence even when Random objects are
        ' created in quick succession.
        Dim rand As New Random(Guid.NewGuid().GetHashCode())
        ' The upper bound is exclusive and comes from the count label's text. With "5", the pick
        ' is 0 to 4. With "0", Next returns 0, and selecting index 0 in an empty list throws,
        ' which sends control to the Catch. Non-numeric label text also throws there.
        Dim randselectm As Integer = rand.Next(0, MainListBoxQty.Text)
        MainListBox1.SelectedIndex = randselectm
        ScreenPic.Dock = DockStyle.None
        ScreenPic.Visible = False
        MainCmMediaPlayer.Dock = DockStyle.Fill
        MainCmMediaPlayer.Visible = True
        Timer154.Start()
        Timer155.Start()
      End If

      If MainListRepeat.Checked = True Then
        ScreenPic.Dock = DockStyle.None
        ScreenPic.Visible = False
        MainCmMediaPlayer.Dock = DockStyle.Fill
        MainCmMediaPlayer.Visible = True
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        Timer154.Start()
        Timer155.Start()
      Else
        MainCmMediaPlayer.Dock = DockStyle.Fill
        MainCmMediaPlayer.Visible = True

        ScreenPic.Dock = DockStyle.None
        ScreenPic.Visible = False

        WebBrowser1.Dock = DockStyle.None
        WebBrowser1.Visible = False

        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        Timer154.Start()
        Timer155.Start()
      End If
    Catch

      ' If anything above fails while the list has items, a random index is chosen and the timers
      ' are restarted, leaving Timer154 to decide what plays next.
      Dim AutoPlayNext1 As Integer
      ' In this Catch, with the list empty, only the player is brought forward and nothing starts.
      Dim rbidx1 As New Random(Guid.NewGuid().GetHashCode())

      ScreenPic.Dock = DockStyle.None
      ScreenPic.Visible = False

      MainCmMediaPlayer.Dock = DockStyle.Fill
      MainCmMediaPlayer.Visible = True
      If MainListBox1.Items.Count > 0 Then
        AutoPlayNext1 = rbidx1.Next(0, MainListBoxQty.Text)
        MainListBox1.SelectedIndex = AutoPlayNext1
        Timer154.Start()
        Timer155.Start()
      End If


    End Try
  End Sub

  ''' <summary>
  ''' The timer polls the player and acts only when it reports stopped, which is after an item ends
  ''' or the URL is cleared. For example, with 3 items at index 1, index 2 plays next; at index 2,
  ''' both timers stop.
  ''' </summary>
  Private Sub Timer154_Tick(sender As Object, e As System.EventArgs) Handles Timer154.Tick
    'TC(Timer Check)-Repeat list check timer,check list index number to calculate remaining,stop timer when list = 0
    Try
      Dim TCidx As Integer
      TCidx = MainListBox1.SelectedIndex

      If MainCmMediaPlayer.playState = WMPPlayState.wmppsStopped Then
        Dim PLSn As Integer = MainListBox1.Items.Count - (TCidx + 1)
        ' The label is refreshed here because it is the bound used by the random and next-item
        ' branches below.
        MainListBoxQty.Text = MainListBox1.Items.Count
        ' Repeat reloads the same SelectedItem, so with repeat checked the index never moves.
        If MainListRepeat.CheckState = CheckState.Checked Then
          MainCmMediaPlayer.settings.volume = MainTrackBar.Value
          MainCmMediaPlayer.URL = MainListBox1.SelectedItem
          MainListBoxQty.Text = MainListBox1.Items.Count
          Timer155.Start()
        ElseIf RandmMPSelChk.CheckState = CheckState.Checked Then
          Dim rand As New Random(Guid.NewGuid().GetHashCode())
          Dim randselectm As Integer = rand.Next(0, MainListBoxQty.Text)
          MainListBox1.SelectedIndex = randselectm
          MainCmMediaPlayer.settings.volume = MainTrackBar.Value
          MainCmMediaPlayer.URL = MainListBox1.SelectedItem
          Timer155.Start()
        ElseIf TCidx + 1 < MainListBoxQty.Text Then
          MainListBox1.SelectedIndex = TCidx + 1
          MainCmMediaPlayer.settings.volume = MainTrackBar.Value
          MainCmMediaPlayer.URL = MainListBox1.SelectedItem
          Timer155.Start()

        Else
          ' Stopping both timers here ends the list. Nothing restarts them until Play, a
          ' double-click, Forward, Backward or the error handler does.
          Timer154.Stop()
          Timer155.Stop()
        End If

      End If
    Catch

      ' On any exception in the Try, this repeats the same branch choice without the stopped-state
      ' check, so a failure still moves the playlist on. With an empty list the random branch is
      ' skipped.
      Dim TCidx As Integer
      TCidx = MainListBox1.SelectedIndex

      If MainListRepeat.Checked = True Then

        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        MainListBoxQty.Text = MainListBox1.Items.Count
        Timer155.Start()
      ElseIf RandmMPSelChk.CheckState = CheckState.Checked AndAlso MainListBox1.Items.Count > 0 Then

        Dim rand As New Random(Guid.NewGuid().GetHashCode())
        Dim randselectm As Integer = rand.Next(0, MainListBoxQty.Text)
        MainListBox1.SelectedIndex = randselectm
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        Timer155.Start()
      ElseIf TCidx + 1 < MainListBoxQty.Text Then

        MainListBox1.SelectedIndex = TCidx + 1
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        Timer155.Start()
      Else
        Timer154.Stop()
        Timer155.Stop()
      End If

    End Try

  End Sub


  ''' <summary>
  ''' The bar's Maximum is the current item's duration and its Value is the play position, both in
  ''' seconds. Assigning these Doubles to Integers rounds them, so a duration of 183.6 gives 184.
  ''' With no current media, the property access throws and the empty Catch ends the tick.
  ''' </summary>
  Private Sub Timer155_Tick(sender As Object, e As System.EventArgs) Handles Timer155.Tick
    Try
      Dim tsec As Integer

      ProgressBar15.Increment(1)
      Dim toti As Integer = MainCmMediaPlayer.currentMedia.duration
      tsec = MainCmMediaPlayer.Ctlcontrols.currentPosition
      ProgressBar15.Maximum = MainCmMediaPlayer.currentMedia.duration
      ProgressBar15.Value = MainCmMediaPlayer.Ctlcontrols.currentPosition
    Catch

    End Try
  End Sub
  Private Sub Timer368_Tick(sender As Object, e As System.EventArgs) Handles Timer368.Tick

    Try
      ' The interval is forced to 1, and that same value is the step, so each tick raises the
      ' track bar and the volume by 1 until they reach 100.
      Timer368.Interval = 1

      MainTrackBar.Value = MainTrackBar.Value + Timer368.Interval
      MainCmMediaPlayer.settings.volume = MainTrackBar.Value
      ' The check comes after the increment, so a start value of 99 ends at 100 and then stops.
      If MainTrackBar.Value >= 100 Then
        Timer368.Stop()
      End If
    Catch

    End Try

  End Sub

  ''' <summary>
  ''' The timers stop before the URL is cleared. Otherwise Timer154's next tick would see the player
  ''' stopped and load another item.
  ''' </summary>
  Private Sub MainStop_Click(sender As Object, e As System.EventArgs) Handles MainStop.Click
    Try
      Timer154.Stop()
      Timer155.Stop()

      ProgressBar15.Value = 0
      MainCmMediaPlayer.URL = ""

    Catch

    End Try
  End Sub

  Private Sub MainFoward_Click(sender As Object, e As System.EventArgs) Handles MainFoward.Click
    'FORWARD BUTTON-Skip forward in playlist,send command to playlist timer and start from the next index
    Try
      Timer154.Stop()
      Timer155.Stop()


      ProgressBar15.Value = 0
      MainCmMediaPlayer.URL = ""

      ' Skipping needs more than one item and a next one. With one item, or at the last item,
      ' the timers stay stopped.
      If MainListBox1.Items.Count > 1 AndAlso MainListBox1.SelectedIndex + 1 < MainListBox1.Items.Count Then
        ' WinForms timers tick on the UI thread only after this handler returns, so the new URL is
        ' already set when Timer154 first checks the player.
        Timer154.Start()
        Timer155.Start()

        ' With nothing selected, the index is -1 and -1 + 1 < Count holds, so Forward plays the
        ' first item.
        MainListBox1.SelectedIndex = MainListBox1.SelectedIndex + 1
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
      End If
    Catch ex As Exception

    End Try
  End Sub

  ''' <summary>
  ''' Same stop-then-restart order as Forward. Backward needs at least two items, and with none
  ''' selected the index stays -1 and SelectedItem is Nothing.
  ''' </summary>
  Private Sub MainBackward_Click(sender As Object, e As System.EventArgs) Handles MainBackward.Click
    Try
      Timer154.Stop()
      Timer155.Stop()


      ProgressBar15.Value = 0
      MainCmMediaPlayer.URL = ""

      If MainListBox1.Items.Count > 1 Then
        Timer154.Start()
        Timer155.Start()

        ' At the first item the index stays, and that item plays again.
        If MainListBox1.SelectedIndex > 0 Then MainListBox1.SelectedIndex = MainListBox1.SelectedIndex - 1
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
      End If
    Catch

    End Try
  End Sub

  Private Sub MainRemoveSelect_Click(sender As Object, e As System.EventArgs) Handles MainRemoveSelect.Click
    'Remove item button- Remove selected item and update list count 
    Try
      ' Removing an item does not stop the player. The count label is refreshed because Timer154
      ' and the random picks use it as the list bound.
      If MainListBox1.SelectedIndex >= 0 Then MainListBox1.Items.RemoveAt(MainListBox1.SelectedIndex)
      MainListBoxQty.Text = MainListBox1.Items.Count
    Catch ex As Exception

    End Try
  End Sub


  Private Sub Screener_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' PictureBox hides AllowDrop from the designer, so drag-and-drop is switched on here for the
      ' boxes whose DragDrop is handled.
      Pic1.AllowDrop = True
      Pic2.AllowDrop = True
      Pic3.AllowDrop = True
      Pic4.AllowDrop = True
      Pic5.AllowDrop = True
      Pic6.AllowDrop = True
      Pic7.AllowDrop = True
      Pic8.AllowDrop = True
      ScreenPic.AllowDrop = True
      ScrnMovPicGadget.AllowDrop = True
      Widget6.AllowDrop = True
      Widget7.AllowDrop = True
      Widget8.AllowDrop = True
      ' The count label shows the list's count from the start. Left empty it has no width, and
      ' under Mono the controls after it are then stacked above the player buttons.
      MainListBoxQty.Text = MainListBox1.Items.Count
    Catch ex As Exception

    End Try
  End Sub

  Private Sub MainAddSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainAddSelect.Click
    Try
      ' Multiselect is set on every call because Reset, used on Cancel, restores the dialog's
      ' defaults.
      OpenFileDialog1.Multiselect = True
      ' Only Cancel returns early; any other result goes on to add FileNames.
      If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
        OpenFileDialog1.Reset()
        Exit Sub
      End If

      For Each fileoneMain As String In OpenFileDialog1.FileNames
        MainListBox1.Items.Add((fileoneMain))
      Next
      ' The count label is set before the first item is selected, so it is current when Play or
      ' Timer154 reads it.
      MainListBoxQty.Text = (MainListBox1.Items.Count)
      ' Selecting the first item gives Play and Timer154 a SelectedItem.
      If MainListBox1.SelectedIndex = "-1" Then MainListBox1.SelectedIndex = "0"

    Catch ex As Exception

    End Try
  End Sub

  Private Sub MainListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainListBox1.DoubleClick
    Try
      ' With random on, the index is re-picked before the selection is played.
      If RandmMPSelChk.CheckState = CheckState.Checked Then
        ' The random index replaces the item the user double-clicked, so another entry may play.
        Dim random As New Random(Guid.NewGuid().GetHashCode())
        Dim mynum As Integer
        mynum = random.Next(0, (MainListBoxQty.Text))
        MainListBox1.SelectedIndex = mynum
      End If

      ' After choosing the index, this handler shows the player, loads the item and starts both
      ' timers, as Play does.
      ScreenPic.Dock = DockStyle.None
      ScreenPic.Visible = False
      WebBrowser1.Dock = DockStyle.None
      WebBrowser1.Visible = False
      MainCmMediaPlayer.Dock = DockStyle.Fill
      MainCmMediaPlayer.Visible = True
      MainCmMediaPlayer.settings.volume = MainTrackBar.Value
      MainCmMediaPlayer.URL = (MainListBox1.SelectedItem)
      Timer154.Start()
      Timer155.Start()
    Catch ex As Exception

    End Try
  End Sub

  Private Sub MainListBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainListBox1.DragDrop
    Try
      ' Every dropped path is added as it is.
      Dim s() As String = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
      Dim oneStr As String
      For Each oneStr In s
        MainListBox1.Items.Add(oneStr)
      Next

      ' Items are added before this check, so index 0 exists whenever it is selected here.
      If MainListBox1.SelectedIndex = "-1" Then MainListBox1.SelectedIndex = "0"
      MainListBoxQty.Text = (MainListBox1.Items.Count)

    Catch ex As Exception

    End Try
  End Sub

  Private Sub MainListBox1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainListBox1.DragOver
    Try
      ' Only file drops get an effect; other data is refused.
      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
        e.Effect = DragDropEffects.All
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' Scroll fires only for user moves of the track bar. Timer368 and the playback handlers set the
  ''' volume themselves.
  ''' </summary>
  Private Sub MainTrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTrackBar.Scroll
    Try
      MainCmMediaPlayer.settings.volume = MainTrackBar.Value
    Catch

    End Try
  End Sub

  Private Sub MainListPause_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainListPause.CheckedChanged
    Try
      ' Unchecking calls play(), which resumes a paused item and also starts the current URL if
      ' playback had stopped.
      If MainListPause.CheckState = CheckState.Checked Then
        MainCmMediaPlayer.Ctlcontrols.pause()
      Else
        MainCmMediaPlayer.Ctlcontrols.play()
      End If
    Catch

    End Try
  End Sub

  Private Sub MainListRepeat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainListRepeat.CheckedChanged
    Try
      ' Repeat and random exclude each other.
      If MainListRepeat.CheckState = CheckState.Checked Then
        RandmMPSelChk.CheckState = CheckState.Unchecked
      End If
    Catch

    End Try
  End Sub

  Private Sub RandmMPSelChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandmMPSelChk.CheckedChanged
    Try
      If RandmMPSelChk.CheckState = CheckState.Checked Then
        MainListRepeat.CheckState = CheckState.Unchecked
      End If
    Catch ex As Exception

    End Try
  End Sub

  Private Sub EliminatePlayAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminatePlayAll.Click
    Try
      ' Clearing the list does not stop the player. On the next stopped tick, Timer154 finds no
      ' next item and stops both timers, unless repeat is checked.
      MainListBox1.Items.Clear()
      MainListBoxQty.Text = MainListBox1.Items.Count
      RandmMPSelChk.CheckState = CheckState.Unchecked
    Catch ex As Exception

    End Try
  End Sub

  Private Sub MainListFontSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainListFontSize.Click
    Try
      ' Cancel resets the dialog, and the list keeps its font.
      If FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
        FontDialog1.Reset()
      Else
        MainListBox1.Font = FontDialog1.Font
      End If
    Catch

    End Try
  End Sub

  Private Sub PlayerExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerExit.Click
    Try
      ' "Hide Control": double-clicking the screen picture brings the panel back.
      PlayerPanel.Visible = False
    Catch ex As Exception

    End Try
  End Sub

  Private Sub MainCmMediaPlayer_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
    Try
      ' A selection that fails to play moves the list on as Timer154 does: repeat wins, then a
      ' random pick, then the next item. The player raises MediaError and ErrorEvent for it, so
      ' only MainCmMediaPlayer_MediaError calls this, and the list moves on once.
      Dim CmpIndex As Integer = MainListBox1.SelectedIndex
      ' Repeat reloads the same failing item and restarts both timers, then leaves before the
      ' other branches.
      If MainListRepeat.Checked = True Then
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        MainListBoxQty.Text = MainListBox1.Items.Count
        Timer154.Start()
        Timer155.Start()
        Exit Sub
      End If
      If RandmMPSelChk.CheckState = CheckState.Checked Then
        Dim selrandmp As Integer
        Dim getrand As New Random(Guid.NewGuid().GetHashCode())
        ' With an empty list, Next(0, 0) returns 0, and selecting index 0 throws into the empty
        ' Catch.
        selrandmp = getrand.Next(0, MainListBoxQty.Text)
        MainListBox1.SelectedIndex = selrandmp
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        Timer154.Start()
        Timer155.Start()
      ElseIf CmpIndex + 1 < MainListBoxQty.Text Then
        MainListBox1.SelectedIndex = CmpIndex + 1
        MainCmMediaPlayer.settings.volume = MainTrackBar.Value
        MainCmMediaPlayer.URL = MainListBox1.SelectedItem
        Timer155.Start()
        Exit Sub
      Else
        Timer154.Stop()
        Timer155.Stop()
        Exit Sub
      End If
    Catch

    End Try
  End Sub

  Private Sub MainCmMediaPlayer_MediaError(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles MainCmMediaPlayer.MediaError
    Try
      ' The error arguments are not used; EventArgs.Empty is passed only to fit the called
      ' method's signature.
      MainCmMediaPlayer_ErrorEvent(sender, EventArgs.Empty)
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' One handler serves PlayerPanel and the two group boxes. Each reports coordinates relative to
  ''' itself, but the offset is a difference between two of its own positions, so the panel moves by
  ''' the true pointer movement.
  ''' </summary>
  Private Sub PlayerPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayerPanel.MouseMove, _
    GroupBox16.MouseMove, RmveAllSelGroupBx.MouseMove
    Try
      ' Drags the player panel the same way ConfigPanel is dragged.
      Dim vOffset As Size
      vOffset = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then
        PlayerPanel.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' Drags scrnMovText with the same offset method.
  ''' </summary>
  Private Sub scrnMovText_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles scrnMovText.MouseMove
    Try
      Dim vOffset As Size
      vOffset = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then
        scrnMovText.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' In frame resize mode (ChangeFrameSize), the press sets the shared _mouseDown and changes the
  ''' form's cursor, not the picture's.
  ''' </summary>
  Private Sub ScreenPic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScreenPic.MouseDown
    Try
      If PictureFrameSizer.ChangeFrameSize.Checked = True Then
        _mouseDown = True
        Me.Cursor = Cursors.HSplit
      End If
    Catch

    End Try
  End Sub

  Private Sub ScreenPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScreenPic.MouseMove
    Try
      ' The picture fills the window, so with ChangeFrameSize checked the window is resized, and
      ' otherwise it is dragged, as the pop-out frames are.
      If PictureFrameSizer.ChangeFrameSize.Checked = True Then
        If _mouseDown Then
          ' The window's outer width and height are set from the pointer position inside
          ' ScreenPic. A pointer at (640, 480) makes the window 640 by 480.
          Me.Width = e.X
        ElseIf e.X >= Me.Width - 3 Then
          Me.Cursor = Cursors.VSplit
        Else
          Me.Cursor = Cursors.Default
        End If

        If _mouseDown Then
          Me.Height = e.Y
        ElseIf e.Y >= Me.Height - 3 Then
          Me.Cursor = Cursors.HSplit
        Else
          Me.Cursor = Me.Cursor
        End If

        Exit Sub
      End If
      Dim vOffset As Size
      vOffset = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then
        ' Moving the form carries the picture with it, so the pointer's position inside the
        ' picture stays the same, as it does for the widgets.
        Me.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If
    Catch

    End Try
  End Sub

  Private Sub ScreenPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScreenPic.MouseUp
    Try
      If PictureFrameSizer.ChangeFrameSize.Checked = True Then
        _mouseDown = False
        ' After a resize, the form's cursor becomes Cross. Controls that copy the form's cursor
        ' then show Cross too.
        Me.Cursor = Cursors.Cross
      End If
    Catch

    End Try
  End Sub

  Private Sub ScrnMovPicGadget_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScrnMovPicGadget.MouseDoubleClick
    Try
      ' Toggles the screen between the pictures and the video player.
      If ScreenPic.Visible = True Then
        ScreenPic.Dock = DockStyle.None
        ScreenPic.Visible = False
        MainCmMediaPlayer.Dock = DockStyle.Fill
        MainCmMediaPlayer.Visible = True
      Else
        MainCmMediaPlayer.Dock = DockStyle.None
        MainCmMediaPlayer.Visible = False
        ScreenPic.Dock = DockStyle.Fill
        ScreenPic.Visible = True
      End If
    Catch ex As Exception

    End Try
  End Sub

  ' The moving picture gadget and the external pictures Pic1-8 are dragged, and resized with the
  ' mouse while PictureFrameSizer's "External Pictures" (ExtPicRbtn) is checked.
  Private Sub ScrnMovPicGadget_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScrnMovPicGadget.MouseDown, _
    Pic1.MouseDown, Pic2.MouseDown, Pic3.MouseDown, Pic4.MouseDown, Pic5.MouseDown, Pic6.MouseDown, Pic7.MouseDown, Pic8.MouseDown
    Try
      ' The conversion needs each sender to be a PictureBox; if it fails, the empty Catch ends the
      ' handler.
      Dim ExtPic As PictureBox = sender
      If PictureFrameSizer.ExtPicRbtn.Checked = True Then
        _mouseDown = True
        ExtPic.Cursor = Cursors.HSplit
      End If
    Catch

    End Try
  End Sub

  Private Sub ScrnMovPicGadget_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScrnMovPicGadget.MouseMove, _
    Pic1.MouseMove, Pic2.MouseMove, Pic3.MouseMove, Pic4.MouseMove, Pic5.MouseMove, Pic6.MouseMove, Pic7.MouseMove, Pic8.MouseMove
    Try
      Dim ExtPic As PictureBox = sender
      If PictureFrameSizer.ExtPicRbtn.Checked = True Then
        If _mouseDown Then
          ' This is the same resize rule as the widgets: size follows e.X and e.Y, and a 3-pixel
          ' edge zone sets the split cursors.
          ExtPic.Width = e.X
        ElseIf e.X >= ExtPic.Width - 3 Then
          ExtPic.Cursor = Cursors.VSplit
        Else
          ExtPic.Cursor = cursor
        End If

        If _mouseDown Then
          ExtPic.Height = e.Y
        ElseIf e.Y >= ExtPic.Height - 3 Then
          ExtPic.Cursor = Cursors.HSplit
        ElseIf e.X < ExtPic.Width - 3 Then
          ExtPic.Cursor = cursor
        End If

        Exit Sub
      End If
      Dim vOffset As Size
      vOffset = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
      If e.Button = Windows.Forms.MouseButtons.Left Then
        ' The dragged box is whichever picture raised the event, and it moves by the same offset
        ' rule.
        ExtPic.Location += vOffset
        mPrevPos = e.Location - vOffset
      Else
        mPrevPos = e.Location
      End If
    Catch

    End Try
  End Sub

  Private Sub ScrnMovPicGadget_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScrnMovPicGadget.MouseUp, _
    Pic1.MouseUp, Pic2.MouseUp, Pic3.MouseUp, Pic4.MouseUp, Pic5.MouseUp, Pic6.MouseUp, Pic7.MouseUp, Pic8.MouseUp
    Try
      Dim ExtPic As PictureBox = sender
      If PictureFrameSizer.ExtPicRbtn.Checked = True Then
        _mouseDown = False
        ' On release, the picture takes the form's current cursor.
        ExtPic.Cursor = cursor
      End If
    Catch

    End Try
  End Sub

  ' As CPlayer's DjPicbox1-8 on hover: CPlayer's "Enlarge / Reduce Screen's Extended Picture" boxes
  ' grow or shrink by 5 the width or height of the picture whose number is in PicMonEnlrgSel.
  Private Sub Pic_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic1.MouseHover, _
    Pic2.MouseHover, Pic3.MouseHover, Pic4.MouseHover, Pic5.MouseHover, Pic6.MouseHover, Pic7.MouseHover, Pic8.MouseHover
    Try
      Dim ExtPic As PictureBox = sender
      ' The picture number is the part of the name after its first three characters, so "Pic5"
      ' gives 5.
      Dim PicNo As Integer = ExtPic.Name.Substring(3)
      If CPlayer.RszPicsMnFrmWth1.CheckState = CheckState.Checked Then
        ' IsNumeric is tested first, and OrElse skips the range test for non-numeric text, which
        ' would otherwise fail to convert. "9" is out of range and shows the message, while "3"
        ' passes. Each of the four checkboxes is tested independently, so one hover can apply
        ' several changes or show the message several times.
        If Not IsNumeric(CPlayer.PicMonEnlrgSel.Text) OrElse (CPlayer.PicMonEnlrgSel.Text < 1 Or CPlayer.PicMonEnlrgSel.Text >= 9) Then
          MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        ElseIf CPlayer.PicMonEnlrgSel.Text = PicNo Then
          ExtPic.Width += 5
        End If
      End If
      ' The reduce-width box takes 5 from the selected picture's width.
      If CPlayer.RszPicsMnFrmRdWth2.CheckState = CheckState.Checked Then
        If Not IsNumeric(CPlayer.PicMonEnlrgSel.Text) OrElse (CPlayer.PicMonEnlrgSel.Text < 1 Or CPlayer.PicMonEnlrgSel.Text >= 9) Then
          MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        ElseIf CPlayer.PicMonEnlrgSel.Text = PicNo Then
          ExtPic.Width -= 5
        End If
      End If
      ' The enlarge-height box adds 5 to the selected picture's height.
      If CPlayer.RszPicsMnFrmEnlHht1.CheckState = CheckState.Checked Then
        If Not IsNumeric(CPlayer.PicMonEnlrgSel.Text) OrElse (CPlayer.PicMonEnlrgSel.Text < 1 Or CPlayer.PicMonEnlrgSel.Text >= 9) Then
          MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        ElseIf CPlayer.PicMonEnlrgSel.Text = PicNo Then
          ExtPic.Height += 5
        End If
      End If
      ' The reduce-height box takes 5 from the selected picture's height.
      If CPlayer.RszPMnFrmRedHght2.CheckState = CheckState.Checked Then
        If Not IsNumeric(CPlayer.PicMonEnlrgSel.Text) OrElse (CPlayer.PicMonEnlrgSel.Text < 1 Or CPlayer.PicMonEnlrgSel.Text >= 9) Then
          MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
        ElseIf CPlayer.PicMonEnlrgSel.Text = PicNo Then
          ExtPic.Height -= 5
        End If
      End If
    Catch ex As Exception

    End Try
  End Sub

End Class

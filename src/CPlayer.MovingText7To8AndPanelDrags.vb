' Handles mouse work on the CPlayer form. Double-clicking either of two movable text labels does
' one of three things: it opens the label's text through the shell, runs its tact code, or appends
' that text to whichever player playlists are selected on PlayerControl. Dragging with the left
' button moves labels, panels, an icon and a player group. All drag handlers share the one
' mPrevPos field, which follows the cursor while hovering and stays fixed during a drag, so the
' grab point remains under the cursor. Every handler swallows exceptions, so a failing step ends
' that handler silently. Option Compare Text makes the empty-text string tests case-insensitive.
Option Compare Text

Imports WMPLib
Imports System
Imports System.Drawing
Imports System.Resources
Imports System.Windows.Forms
Imports System.IO
Imports AxShockwaveFlashObjects
Imports System.Data.OleDb
Imports System.Data.DataTable
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Management
Imports System.Object
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Cache
Imports System.Net.Sockets
Imports System.Security.Permissions
Imports System.Drawing.Drawing2D
Imports System.Drawing.Image
Imports System.Windows.Forms.AxHost

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Picks among three actions in order. When PlayerControl's theprocessor box is checked, the
    ''' text goes to the shell and the method returns whether or not that worked, so the later steps
    ''' run only when that box is unchecked. Otherwise the tact code step and the playlist step can
    ''' both run on the same double-click.
    ''' </summary>
    Private Sub MovingText7_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText7.MouseDoubleClick
        Try
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    ' Process.Start hands the label text to the shell, so it can open a file path,
                    ' document or URL with its associated program. A missing file or unknown
                    ' target raises an exception that is caught just below.
                    Process.Start(MovingText7.Text)
                    Exit Sub
                Catch ex As Exception
                    ' The message is shown in English and Spanish. The Exit Sub keeps a failed
                    ' launch from falling through to the tact code and playlist steps.
                    MsgBox("Please try with another file" & vbCr & vbCr & "Favor de Intentar con otro archivo", MsgBoxStyle.Information)
                    Exit Sub
                End Try
            End If
            Try
                ' Calls TactCodePlay7 only when programming mode is on and the input box holds
                ' text. Its own Try means an exception there still lets the playlist step below
                ' run.
                If Programming.CheckState = CheckState.Checked Then
                    If TAtextOptInput7.Text <> "" Then
                        TactCodePlay7()
                    End If
                End If
            Catch
            End Try

            ' One Try covers every list, so an exception while adding to one list skips all the
            ' lists after it in this order.
            Try

                If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then
                    ' Because of the Exit Sub calls above, theprocessor is always unchecked by the
                    ' time this test runs, so only ExtendToControllerTxts decides whether the text
                    ' is queued.
                    If PlayerControl.theprocessor.CheckState <> CheckState.Checked Then
                        ' Each SelectPlayer box is tested on its own, so checking several adds the
                        ' same text to several lists in one double-click. For example, boxes 1 and
                        ' 3 checked add it to ChordsDJList1 and ChordsDJList3, and each counter is
                        ' updated.
                        If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then

                            Me.ChordsDJList1.Items.Add(MovingText7.Text)
                            ' Only this counter goes through FormatNumber with zero decimals, so a
                            ' count of 1234 shows with the locale's group separator, such as
                            ' 1,234. The other counters below are given the raw Integer, which
                            ' converts to plain digits.
                            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                            ' SelectedIndex is an Integer, so the string "-1" is converted to a
                            ' number before the comparison and the test means the list had no
                            ' selection. Selecting index 0 gives the list a current item, and
                            ' after the Add just above that item always exists.
                            If ChordsDJList1.SelectedIndex = "-1" Then
                                ChordsDJList1.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                            Me.ChordsDJList2.Items.Add(MovingText7.Text)
                            TCount2.Text = ChordsDJList2.Items.Count
                            If ChordsDJList2.SelectedIndex = "-1" Then
                                ChordsDJList2.SelectedIndex = "0"
                            End If

                        End If

                        If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                            Me.ChordsDJList3.Items.Add(MovingText7.Text)
                            TCount3.Text = ChordsDJList3.Items.Count
                            If ChordsDJList3.SelectedIndex = "-1" Then
                                ChordsDJList3.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                            Me.ChordsDJList4.Items.Add(MovingText7.Text)
                            TCount4.Text = ChordsDJList4.Items.Count
                            If ChordsDJList4.SelectedIndex = "-1" Then
                                ChordsDJList4.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                            Me.ChordsDJList5.Items.Add(MovingText7.Text)
                            TCount5.Text = ChordsDJList5.Items.Count
                            If ChordsDJList5.SelectedIndex = "-1" Then
                                ChordsDJList5.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                            Me.ChordsDJList6.Items.Add(MovingText7.Text)
                            TCount6.Text = ChordsDJList6.Items.Count
                            If ChordsDJList6.SelectedIndex = "-1" Then
                                ChordsDJList6.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                            Me.ChordsDJList7.Items.Add(MovingText7.Text)
                            TCount7.Text = ChordsDJList7.Items.Count
                            If ChordsDJList7.SelectedIndex = "-1" Then
                                ChordsDJList7.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                            ChordsDJList8.Items.Add(MovingText7.Text)
                            TCount8.Text = ChordsDJList8.Items.Count
                            If ChordsDJList8.SelectedIndex = "-1" Then
                                ChordsDJList8.SelectedIndex = "0"
                            End If
                        End If

                        ' The form's own main list and its quantity label get the same add, count
                        ' and select-first treatment as the numbered lists.
                        If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                            MainListBox1.Items.Add(MovingText7.Text)
                            MainListBoxQty.Text = MainListBox1.Items.Count
                            If MainListBox1.SelectedIndex = "-1" Then
                                MainListBox1.SelectedIndex = "0"
                            End If
                        End If
                        ' MonitorMainPlayer copies the text into the main list on the Screener
                        ' form, reached through its default instance, and updates that form's own
                        ' quantity label.
                        If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                            Screener.MainListBox1.Items.Add(MovingText7.Text)
                            Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count
                            If Screener.MainListBox1.SelectedIndex = "-1" Then
                                Screener.MainListBox1.SelectedIndex = "0"
                            End If
                        End If
                    End If


                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drags MovingText7 with the left button. The handler relies on mPrevPos holding the cursor's
    ''' position inside the label from the last MouseMove.
    ''' </summary>
    Private Sub MovingText7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText7.MouseMove
        Try
            ' delta is how far the cursor moved since mPrevPos, measured in the label's own client
            ' coordinates.
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MovingText7.Location += delta
                ' Moving the label by delta shifts its coordinate frame by the same amount, so
                ' e.Location - delta equals the old mPrevPos. Example: with mPrevPos (10,10) and
                ' the cursor at (15,12), delta is (5,2), the label moves 5 right and 2 down, and
                ' mPrevPos stays (10,10), keeping the grab point under the cursor.
                mPrevPos = e.Location - delta
            Else
                ' With no left button down, mPrevPos just follows the cursor, so when a drag
                ' starts it already holds the point where the label was grabbed.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Follows the same flow as the MovingText7 double-click, but uses MovingText8, TAtextOptInput8
    ''' and TactCodePlay8. The playlists, counters and checkboxes it reads are the same ones, so a
    ''' change to the routing rules has to be made in both handlers to keep them alike.
    ''' </summary>
    Private Sub MovingText8_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText8.MouseDoubleClick
        Try
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    Process.Start(MovingText8.Text)
                    Exit Sub
                Catch ex As Exception
                    MsgBox("Please try with another file" & vbCr & vbCr & "Favor de Intentar con otro archivo", MsgBoxStyle.Information)
                    Exit Sub
                End Try
            End If
            ' Like the label 7 handler, an exception inside TactCodePlay8 is swallowed here, so
            ' the playlist step still runs.
            Try
                If Programming.CheckState = CheckState.Checked Then
                    If TAtextOptInput8.Text <> "" Then
                        TactCodePlay8()
                    End If
                End If
            Catch
            End Try


            Try

                ' Queues the text only when ExtendToControllerTxts is checked. Each selected list
                ' below is appended to, counted and given a first selection if it had none.
                If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then
                    If PlayerControl.theprocessor.CheckState <> CheckState.Checked Then
                        If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then

                            Me.ChordsDJList1.Items.Add(MovingText8.Text)
                            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                            If ChordsDJList1.SelectedIndex = "-1" Then
                                ChordsDJList1.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                            ChordsDJList2.Items.Add(MovingText8.Text)
                            TCount2.Text = ChordsDJList2.Items.Count
                            If ChordsDJList2.SelectedIndex = "-1" Then
                                ChordsDJList2.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                            ChordsDJList3.Items.Add(MovingText8.Text)
                            TCount3.Text = ChordsDJList3.Items.Count
                            If ChordsDJList3.SelectedIndex = "-1" Then
                                ChordsDJList3.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                            ChordsDJList4.Items.Add(MovingText8.Text)
                            TCount4.Text = ChordsDJList4.Items.Count
                            If ChordsDJList4.SelectedIndex = "-1" Then
                                ChordsDJList4.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                            ChordsDJList5.Items.Add(MovingText8.Text)
                            TCount5.Text = ChordsDJList5.Items.Count
                            If ChordsDJList5.SelectedIndex = "-1" Then
                                ChordsDJList5.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                            ChordsDJList6.Items.Add(MovingText8.Text)
                            TCount6.Text = ChordsDJList6.Items.Count
                            If ChordsDJList6.SelectedIndex = "-1" Then
                                ChordsDJList6.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                            ChordsDJList7.Items.Add(MovingText8.Text)
                            TCount7.Text = ChordsDJList7.Items.Count
                            If ChordsDJList7.SelectedIndex = "-1" Then
                                ChordsDJList7.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                            ChordsDJList8.Items.Add(MovingText8.Text)
                            TCount8.Text = ChordsDJList8.Items.Count
                            If ChordsDJList8.SelectedIndex = "-1" Then
                                ChordsDJList8.SelectedIndex = "0"
                            End If
                        End If

                        If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                            MainListBox1.Items.Add(MovingText8.Text)
                            MainListBoxQty.Text = MainListBox1.Items.Count
                            If MainListBox1.SelectedIndex = "-1" Then
                                MainListBox1.SelectedIndex = "0"
                            End If
                        End If

                        ' Mirrors the text into the Screener form's main list exactly as the label
                        ' 7 handler does.
                        If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                            Screener.MainListBox1.Items.Add(MovingText8.Text)
                            Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count
                            If Screener.MainListBox1.SelectedIndex = "-1" Then
                                Screener.MainListBox1.SelectedIndex = "0"
                            End If
                        End If

                    End If


                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same drag logic as MovingText7. Because mPrevPos is one field shared by every drag
    ''' handler, hovering over one control updates the point used when another control is next
    ''' dragged.
    ''' </summary>
    Private Sub MovingText8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText8.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                MovingText8.Location += delta
                mPrevPos = e.Location - delta

            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Drags the remindmethis1 control with the same fixed-grab-point bookkeeping. Without the left
    ''' button it only tracks the cursor.
    ''' </summary>
    Private Sub remindmethis1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles remindmethis1.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                remindmethis1.Location += delta
                mPrevPos = e.Location - delta

            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Moves DesignSoundPanel while the left button is held over the panel itself. A press that
    ''' starts over a child control raises that child's events instead, so it does not drag the
    ''' panel.
    ''' </summary>
    Private Sub DesignSoundPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DesignSoundPanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                DesignSoundPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Four controls raise this handler, but only WebAndPicturesPanel is moved. e.Location is
    ''' measured in whichever control raised the event, so mPrevPos and delta are in that control's
    ''' coordinates.
    ''' </summary>
    Private Sub WebAndPicturesPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebAndPicturesPanel.MouseMove, TabPage26.MouseMove, TabPage30.MouseMove, TabPage40.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                WebAndPicturesPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drags SongFunctionPanel. When the button is released, the panel simply stays where it was
    ''' last moved.
    ''' </summary>
    Private Sub SongFunctionPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SongFunctionPanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                SongFunctionPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The method name differs from the control it handles: it moves PlayYourNAssigSndsPanel, the
    ''' panel named in its Handles clause.
    ''' </summary>
    Private Sub PlayAsgnNmeSndsPnl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayYourNAssigSndsPanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                PlayYourNAssigSndsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drags PlayYourNamePanel using the shared mPrevPos field.
    ''' </summary>
    Private Sub PlayYourNamePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayYourNamePanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                PlayYourNamePanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Despite the method name, both the event source and the moved control are PictureHoverPanel.
    ''' </summary>
    Private Sub TrackInfoPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureHoverPanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                PictureHoverPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drags OptionsFillOptionsPanel. Each MouseMove with the left button down shifts it by the
    ''' cursor's movement since the previous event.
    ''' </summary>
    Private Sub OptionsFillOptionsPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OptionsFillOptionsPanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                OptionsFillOptionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mouse moves over TextActionsPanel also land here, and in both cases it is
    ''' GlobalfunctionsPanel that gets moved.
    ''' </summary>
    Private Sub GlobalfunctionsPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GlobalfunctionsPanel.MouseMove, TextActionsPanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                GlobalfunctionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Despite the method name, the handled and moved control is LocationFuntionsPanel.
    ''' </summary>
    Private Sub MouseFuntionsPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LocationFuntionsPanel.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                LocationFuntionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Lets OpenMixingIcon be repositioned by dragging it with the left button.
    ''' </summary>
    Private Sub OpenMixingIcon_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OpenMixingIcon.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                OpenMixingIcon.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starts or stops one picture-scrolling timer per selected picture slot, from Timer237 for
    ''' slot 1 through Timer244 for slot 8, following FotoScrollingChk1. Slots are independent:
    ''' every checked PicChngeSel box has its timer set the same way, and timers of unchecked slots
    ''' are left alone. This declaration has no Handles clause, so it is not tied to an event here.
    ''' </summary>
    Private Sub FotoScrollingChk1b_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If PicChngeSel1.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer237.Start()
                Else
                    ' This branch runs for any state other than Checked, including Indeterminate,
                    ' and sets the box to Unchecked before stopping the timer.
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer237.Stop()
                End If
            End If
            ' Slot 2 repeats the slot 1 rule with Timer238. For example, with slots 1 and 2
            ' checked and scrolling on, both Timer237 and Timer238 start.
            If PicChngeSel2.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer238.Start()
                Else
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer238.Stop()
                End If
            End If
            If PicChngeSel3.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer239.Start()
                Else
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer239.Stop()
                End If
            End If
            If PicChngeSel4.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer240.Start()
                Else
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer240.Stop()
                End If
            End If
            If PicChngeSel5.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer241.Start()
                Else
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer241.Stop()
                End If
            End If
            If PicChngeSel6.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer242.Start()
                Else
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer242.Stop()
                End If
            End If
            If PicChngeSel7.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer243.Start()
                Else
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer243.Stop()
                End If
            End If
            If PicChngeSel8.CheckState = CheckState.Checked Then
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer244.Start()
                Else
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer244.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Dragging on ProgressBar2, on PlayerGroup2 itself, or on playergrpcontrls2 moves PlayerGroup2
    ''' as a whole. The offsets come from the control under the cursor, and the shared mPrevPos
    ''' keeps that grab point fixed during the drag.
    ''' </summary>
    Private Sub ProgressBar2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar2.MouseMove, PlayerGroup2.MouseMove, playergrpcontrls2.MouseMove

        Try

            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                PlayerGroup2.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
End Class

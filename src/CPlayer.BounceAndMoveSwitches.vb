' Wires the player form's checkboxes and buttons to its timers and text boxes. The bounce and
' moving checkboxes fill an empty timing box with a per-slot default and start their own timer
' when checked, stopping it otherwise. The eight playerbounce and eight movingP handlers act only
' while the matching ViewReprod box is checked, so that toggle gates both starting and stopping.
' The InstT buttons copy the shared InstaTextBox into one slot's two text targets, and Timer180's
' tick re-reads its interval and, when switched on, gives DjPicbox1 a random size and place and
' moves Screener.Widget1. Every handler except the size-save button swallows its exceptions, so a
' failure leaves earlier steps applied and later ones skipped, and Option Compare Text makes
' string comparisons case-insensitive without changing the empty-string checks.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking the box writes the default "5" into mTextTime1 only when it is completely empty,
    ''' then starts Timer172; a box holding spaces or any other text is left as typed. BouncingT2 to
    ''' BouncingT8 below follow the same pattern with their own defaults and Timer173 to Timer179.
    ''' </summary>
    Public Sub BouncingT1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT1.CheckedChanged
        Try
            If BouncingT1.CheckState = CheckState.Checked Then

                If mTextTime1.Text = "" Then
                    mTextTime1.Text = "5"
                End If
                ' Start only sets the timer enabled, so checking again while it already runs does
                ' not add a second timer or change its interval.
                Timer172.Start()

            Else
                ' Reached for both Unchecked and Indeterminate; an Indeterminate box still reports
                ' Checked as True, so forcing Unchecked here leaves the control visibly off to
                ' match the stopped timer.
                BouncingT1.CheckState = CheckState.Unchecked
                Timer172.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as BouncingT1, seeding mTextTime2 with "7" and driving Timer173.
    ''' </summary>
    Public Sub BouncingT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT2.CheckedChanged
        Try
            If BouncingT2.CheckState = CheckState.Checked Then

                If mTextTime2.Text = "" Then
                    mTextTime2.Text = "7"
                End If
                Timer173.Start()
            Else
                BouncingT2.CheckState = CheckState.Unchecked
                Timer173.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same flow, seeding mTextTime3 with "9" and driving Timer174.
    ''' </summary>
    Public Sub BouncingT3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT3.CheckedChanged

        Try
            If BouncingT3.CheckState = CheckState.Checked Then
                If mTextTime3.Text = "" Then
                    mTextTime3.Text = "9"
                End If
                Timer174.Start()
            Else
                BouncingT3.CheckState = CheckState.Unchecked
                Timer174.Stop()
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same flow, seeding mTextTime4 with "6" and driving Timer175.
    ''' </summary>
    Public Sub BouncingT4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT4.CheckedChanged
        Try
            If BouncingT4.CheckState = CheckState.Checked Then
                If mTextTime4.Text = "" Then
                    mTextTime4.Text = "6"
                End If
                Timer175.Start()
            Else
                BouncingT4.CheckState = CheckState.Unchecked
                Timer175.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same flow, seeding mTextTime5 with "8" and driving Timer176.
    ''' </summary>
    Public Sub BouncingT5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT5.CheckedChanged
        Try
            If BouncingT5.CheckState = CheckState.Checked Then
                If mTextTime5.Text = "" Then
                    mTextTime5.Text = "8"
                End If
                Timer176.Start()
            Else
                BouncingT5.CheckState = CheckState.Unchecked
                Timer176.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same flow, seeding mTextTime6 with "9" and driving Timer177.
    ''' </summary>
    Public Sub BouncingT6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT6.CheckedChanged
        Try
            If BouncingT6.CheckState = CheckState.Checked Then
                If mTextTime6.Text = "" Then
                    mTextTime6.Text = "9"
                End If
                Timer177.Start()
            Else
                BouncingT6.CheckState = CheckState.Unchecked
                Timer177.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same flow, seeding mTextTime7 with "10" and driving Timer178.
    ''' </summary>
    Public Sub BouncingT7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT7.CheckedChanged
        Try
            If BouncingT7.CheckState = CheckState.Checked Then
                If mTextTime7.Text = "" Then
                    mTextTime7.Text = "10"
                End If
                Timer178.Start()
            Else
                BouncingT7.CheckState = CheckState.Unchecked
                Timer178.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same flow, seeding mTextTime8 with "7" and driving Timer179.
    ''' </summary>
    Public Sub BouncingT8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingT8.CheckedChanged
        Try
            If BouncingT8.CheckState = CheckState.Checked Then
                If mTextTime8.Text = "" Then
                    mTextTime8.Text = "7"
                End If
                Timer179.Start()
            Else
                BouncingT8.CheckState = CheckState.Unchecked
                Timer179.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

  
    ''' <summary>
    ''' Does nothing at all unless ViewReprod1 is checked: then neither a start nor a stop reaches
    ''' Timer156, so unchecking this box while the view toggle is off leaves the timer in whatever
    ''' state it already had.
    ''' </summary>
    Public Sub playerbounce1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce1.CheckedChanged
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                If playerbounce1.CheckState = CheckState.Checked Then

                    If PlayerT1.Text = "" Then
                        PlayerT1.Text = "5"
                    End If

                    ' With Dock set to None the list's Location and Size are no longer overridden
                    ' by its parent's layout, so they can be changed while Timer156 runs;
                    ' unchecking does not restore the dock.
                    ChordsDJList1.Dock = DockStyle.None
                    Timer156.Start()

                Else
                    playerbounce1.CheckState = CheckState.Unchecked
                    Timer156.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same gate and flow as playerbounce1, using ViewReprod2, default "6", ChordsDJList2 and
    ''' Timer157; slots 3 to 8 continue with defaults 7 to 12 and Timer158 to Timer163.
    ''' </summary>
    Public Sub playerbounce2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce2.CheckedChanged
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then
                If playerbounce2.CheckState = CheckState.Checked Then
                    If PlayerT2.Text = "" Then
                        PlayerT2.Text = "6"
                    End If
                    ChordsDJList2.Dock = DockStyle.None
                    Timer157.Start()
                Else
                    playerbounce2.CheckState = CheckState.Unchecked
                    Timer157.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3: ViewReprod3 gate, default "7", ChordsDJList3, Timer158.
    ''' </summary>
    Public Sub playerbounce3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce3.CheckedChanged
        Try
            If ViewReprod3.CheckState = CheckState.Checked Then
                If playerbounce3.CheckState = CheckState.Checked Then
                    If PlayerT3.Text = "" Then
                        PlayerT3.Text = "7"
                    End If
                    ChordsDJList3.Dock = DockStyle.None
                    Timer158.Start()
                Else
                    playerbounce3.CheckState = CheckState.Unchecked
                    Timer158.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 4: ViewReprod4 gate, default "8", ChordsDJList4, Timer159.
    ''' </summary>
    Public Sub playerbounce4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce4.CheckedChanged
        Try
            If ViewReprod4.CheckState = CheckState.Checked Then
                If playerbounce4.CheckState = CheckState.Checked Then
                    If PlayerT4.Text = "" Then
                        PlayerT4.Text = "8"
                    End If
                    ChordsDJList4.Dock = DockStyle.None
                    Timer159.Start()
                Else
                    playerbounce4.CheckState = CheckState.Unchecked
                    Timer159.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5: ViewReprod5 gate, default "9", ChordsDJList5, Timer160.
    ''' </summary>
    Public Sub playerbounce5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce5.CheckedChanged
        Try
            If ViewReprod5.CheckState = CheckState.Checked Then
                If playerbounce5.CheckState = CheckState.Checked Then
                    If PlayerT5.Text = "" Then
                        PlayerT5.Text = "9"
                    End If
                    ChordsDJList5.Dock = DockStyle.None
                    Timer160.Start()
                Else
                    playerbounce5.CheckState = CheckState.Unchecked
                    Timer160.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6: ViewReprod6 gate, default "10", ChordsDJList6, Timer161.
    ''' </summary>
    Public Sub playerbounce6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce6.CheckedChanged
        Try
            If ViewReprod6.CheckState = CheckState.Checked Then
                If playerbounce6.CheckState = CheckState.Checked Then
                    If PlayerT6.Text = "" Then
                        PlayerT6.Text = "10"
                    End If
                    ChordsDJList6.Dock = DockStyle.None
                    Timer161.Start()
                Else
                    playerbounce6.CheckState = CheckState.Unchecked
                    Timer161.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 7: ViewReprod7 gate, default "11", ChordsDJList7, Timer162.
    ''' </summary>
    Public Sub playerbounce7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce7.CheckedChanged
        Try
            If ViewReprod7.CheckState = CheckState.Checked Then
                If playerbounce7.CheckState = CheckState.Checked Then
                    If PlayerT7.Text = "" Then
                        PlayerT7.Text = "11"
                    End If
                    ChordsDJList7.Dock = DockStyle.None
                    Timer162.Start()
                Else
                    playerbounce7.CheckState = CheckState.Unchecked
                    Timer162.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 8: ViewReprod8 gate, default "12", ChordsDJList8, Timer163.
    ''' </summary>
    Public Sub playerbounce8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerbounce8.CheckedChanged
        Try
            If ViewReprod8.CheckState = CheckState.Checked Then
                If playerbounce8.CheckState = CheckState.Checked Then
                    If PlayerT8.Text = "" Then
                        PlayerT8.Text = "12"
                    End If
                    ChordsDJList8.Dock = DockStyle.None
                    Timer163.Start()
                Else
                    playerbounce8.CheckState = CheckState.Unchecked
                    Timer163.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Gated by ViewReprod1 like playerbounce1 but touches no list docking; it only seeds
    ''' PlayerScrn1 with "5" when empty and drives Timer164. movingP2 to movingP8 use defaults 6 to
    ''' 12 and Timer165 to Timer171.
    ''' </summary>
    Public Sub movingP1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP1.CheckedChanged
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                If movingP1.CheckState = CheckState.Checked Then
                    If PlayerScrn1.Text = "" Then
                        PlayerScrn1.Text = "5"
                    End If
                    Timer164.Start()
                Else
                    movingP1.CheckState = CheckState.Unchecked
                    Timer164.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 2: ViewReprod2 gate, default "6", Timer165.
    ''' </summary>
    Public Sub movingP2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP2.CheckedChanged
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then
                If movingP2.CheckState = CheckState.Checked Then
                    If PlayerScrn2.Text = "" Then
                        PlayerScrn2.Text = "6"
                    End If
                    Timer165.Start()
                Else
                    movingP2.CheckState = CheckState.Unchecked
                    Timer165.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3: ViewReprod3 gate, default "7", Timer166.
    ''' </summary>
    Public Sub movingP3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP3.CheckedChanged
        Try
            If ViewReprod3.CheckState = CheckState.Checked Then
                If movingP3.CheckState = CheckState.Checked Then
                    If PlayerScrn3.Text = "" Then
                        PlayerScrn3.Text = "7"
                    End If
                    Timer166.Start()
                Else
                    movingP3.CheckState = CheckState.Unchecked
                    Timer166.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 4: ViewReprod4 gate, default "8", Timer167.
    ''' </summary>
    Public Sub movingP4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP4.CheckedChanged
        Try
            If ViewReprod4.CheckState = CheckState.Checked Then
                If movingP4.CheckState = CheckState.Checked Then
                    If PlayerScrn4.Text = "" Then
                        PlayerScrn4.Text = "8"
                    End If
                    Timer167.Start()
                Else
                    movingP4.CheckState = CheckState.Unchecked
                    Timer167.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5: ViewReprod5 gate, default "9", Timer168.
    ''' </summary>
    Public Sub movingP5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP5.CheckedChanged
        Try
            If ViewReprod5.CheckState = CheckState.Checked Then
                If movingP5.CheckState = CheckState.Checked Then
                    If PlayerScrn5.Text = "" Then
                        PlayerScrn5.Text = "9"
                    End If
                    Timer168.Start()
                Else
                    movingP5.CheckState = CheckState.Unchecked
                    Timer168.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6: ViewReprod6 gate, default "10", Timer169.
    ''' </summary>
    Public Sub movingP6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP6.CheckedChanged
        Try
            If ViewReprod6.CheckState = CheckState.Checked Then
                If movingP6.CheckState = CheckState.Checked Then
                    If PlayerScrn6.Text = "" Then
                        PlayerScrn6.Text = "10"
                    End If
                    Timer169.Start()
                Else
                    movingP6.CheckState = CheckState.Unchecked
                    Timer169.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 7: ViewReprod7 gate, default "11", Timer170.
    ''' </summary>
    Public Sub movingP7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP7.CheckedChanged
        Try
            If ViewReprod7.CheckState = CheckState.Checked Then
                If movingP7.CheckState = CheckState.Checked Then
                    If PlayerScrn7.Text = "" Then
                        PlayerScrn7.Text = "11"
                    End If
                    Timer170.Start()
                Else
                    movingP7.CheckState = CheckState.Unchecked
                    Timer170.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 8: ViewReprod8 gate, default "12", Timer171.
    ''' </summary>
    Public Sub movingP8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movingP8.CheckedChanged
        Try
            If ViewReprod8.CheckState = CheckState.Checked Then
                If movingP8.CheckState = CheckState.Checked Then
                    If PlayerScrn8.Text = "" Then
                        PlayerScrn8.Text = "12"
                    End If
                    Timer171.Start()
                Else
                    movingP8.CheckState = CheckState.Unchecked
                    Timer171.Stop()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Copies InstaTextBox into mTextInput1 first and into CreateText1's Text1 second; if reaching
    ''' CreateText1.Text1 throws, the first copy has already happened and the error is dropped
    ''' silently. InstT2 to InstT8 repeat this for their own slot.
    ''' </summary>
    Public Sub InstT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT1.Click
        Try
            mTextInput1.Text = InstaTextBox.Text
            CreateText1.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 2 targets: mTextInput2 and CreateText2.Text1.
    ''' </summary>
    Public Sub InstT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT2.Click
        Try

            mTextInput2.Text = InstaTextBox.Text
            CreateText2.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3 targets: mTextInput3 and CreateText3.Text1.
    ''' </summary>
    Public Sub InstT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT3.Click
        Try

            mTextInput3.Text = InstaTextBox.Text
            CreateText3.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 4 targets: mTextInput4 and CreateText4.Text1.
    ''' </summary>
    Public Sub InstT4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT4.Click
        Try

            mTextInput4.Text = InstaTextBox.Text
            CreateText4.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5 targets: mTextInput5 and CreateText5.Text1.
    ''' </summary>
    Public Sub InstT5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT5.Click
        Try


            mTextInput5.Text = InstaTextBox.Text
            CreateText5.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6 targets: mTextInput6 and CreateText6.Text1.
    ''' </summary>
    Public Sub InstT6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT6.Click
        Try

            mTextInput6.Text = InstaTextBox.Text
            CreateText6.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 7 targets: mTextInput7 and CreateText7.Text1.
    ''' </summary>
    Public Sub InstT7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT7.Click
        Try


            mTextInput7.Text = InstaTextBox.Text
            CreateText7.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 8 targets: mTextInput8 and CreateText8.Text1.
    ''' </summary>
    Public Sub InstT8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstT8.Click
        Try


            mTextInput8.Text = InstaTextBox.Text
            CreateText8.Text1.Text = InstaTextBox.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Started and stopped by FrontPicTimAct1_CheckedChanged; each tick may change its own interval
    ''' and then repositions DjPicbox1 and Screener.Widget1 from random draws. The branch depends
    ''' only on WindowState: Normal or Minimized draw from 0 to 749, Maximized from 0 to 899.
    ''' </summary>
    Public Sub Timer180_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer180.Tick 'Time Image Jump
        Try


            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then


                ' The timing box holds seconds, so "4" gives 4000 ms, and the new interval applies
                ' from the next tick. Empty or non-numeric text makes CInt throw, and "0" or a
                ' negative value is refused by Timer.Interval. In those cases the interval is left
                ' as it was and the rest of the tick still runs.
                Try
                    Timer180.Interval = CInt(FrontPicTimng1.Text) * 1000
                Catch
                End Try
                ' Each generator is seeded from a fresh Guid's hash rather than the clock, so
                ' generators built within the same tick do not share a seed and repeat one
                ' another's sequence.
                Dim rndWidth1 As New Random(Guid.NewGuid().GetHashCode())

                Dim rndHeight1 As New Random(Guid.NewGuid().GetHashCode())
                Dim rndWidth2 As New Random(Guid.NewGuid().GetHashCode())

                Dim rndHeight2 As New Random(Guid.NewGuid().GetHashCode())
                Dim rndWidth3 As New Random(Guid.NewGuid().GetHashCode())

                Dim rndHeight3 As New Random(Guid.NewGuid().GetHashCode())
                ' Next(0, 750) excludes 750, so each draw lies in 0 to 749.
                Dim width1 As Integer = rndWidth1.Next(0, 750)
                Dim height1 As Integer = rndHeight1.Next(0, 750)

                Dim width2 As Integer = rndWidth1.Next(0, 750)
                Dim height2 As Integer = rndHeight1.Next(0, 750)
                Dim width3 As Integer = rndWidth1.Next(0, 750)
                Dim height3 As Integer = rndHeight1.Next(0, 750)

                ' And evaluates both checkboxes; DjPicbox1 is resized and moved only when timing
                ' is active and FrontSelect1 is also checked, while the widget move below has its
                ' own independent switch.
                If FrontPicTimAct1.CheckState = CheckState.Checked And FrontSelect1.CheckState = CheckState.Checked Then
                    ' Width and height each range from -749 to 1498; for example width1 100,
                    ' width2 200 and width3 50 give width 250, and height1 300, height2 100 and
                    ' height3 400 give height 600.
                    Me.DjPicbox1.Size = New Size(width1 + width2 - width3, height1 - height2 + height3)
                    ' With the same numbers X is 50 + 300 - 200 = 150 and Y is 100 - 100 + 400 =
                    ' 400; X can fall to -749, placing the box partly or wholly past the left
                    ' edge.
                    Me.DjPicbox1.Location = New Point(width3 + height1 - width2, height2 - width1 + height3)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then


                    ' Uses the same draws whether or not DjPicbox1 moved; with the example values
                    ' X is 400 + 50 - 100 = 350 and Y is 200 - 300 + 100 = 0.
                    Screener.Widget1.Location = New Point(height3 + width3 - height2, width2 - height1 + width1)


                End If


            Else

                ' Maximized branch: the interval is refreshed the same way as above, then draws
                ' widen to 0 to 899.
                Try
                    Timer180.Interval = CInt(FrontPicTimng1.Text) * 1000
                Catch
                End Try
                Dim rndWidth21 As New Random(Guid.NewGuid().GetHashCode())

                Dim rndHeight21 As New Random(Guid.NewGuid().GetHashCode())
                Dim rndWidth22 As New Random(Guid.NewGuid().GetHashCode())

                Dim rndHeight22 As New Random(Guid.NewGuid().GetHashCode())
                Dim rndWidth23 As New Random(Guid.NewGuid().GetHashCode())

                Dim rndHeight23 As New Random(Guid.NewGuid().GetHashCode())
                Dim widtha1 As Integer = rndWidth21.Next(0, 900)
                Dim heighta1 As Integer = rndHeight21.Next(0, 900)

                Dim widtha2 As Integer = rndWidth21.Next(0, 900)
                Dim heighta2 As Integer = rndHeight21.Next(0, 900)
                Dim widtha3 As Integer = rndWidth21.Next(0, 900)
                Dim heighta3 As Integer = rndHeight21.Next(0, 900)

                If FrontPicTimAct1.CheckState = CheckState.Checked And FrontSelect1.CheckState = CheckState.Checked Then
                    ' Size formula matches the normal branch, so each side ranges from -899 to
                    ' 1798.
                    Me.DjPicbox1.Size = New Size(widtha1 + widtha2 - widtha3, heighta1 - heighta2 + heighta3)
                    ' Unlike the normal branch, X mixes only heights and Y only widths: heighta1
                    ' 300, heighta2 100, heighta3 400 give X 400 + 100 - 300 = 200, and widtha1
                    ' 100, widtha2 200, widtha3 50 give Y 50 - 200 + 100 = -50.
                    Me.DjPicbox1.Location = New Point(heighta3 + heighta2 - heighta1, widtha3 - widtha2 + widtha1)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then


                    ' Same widget formula as the normal branch, only with the wider draws.
                    Screener.Widget1.Location = New Point(heighta3 + widtha3 - heighta2, widtha2 - heighta1 + widtha1)


                End If
            End If
        Catch ex As Exception
        End Try

    End Sub


    Public Sub FrontPicTimAct1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct1.CheckedChanged
        Try
            If FrontPicTimAct1.CheckState = CheckState.Checked Then
                ' The first tick after Start still waits for Timer180's current Interval, since
                ' FrontPicTimng1 is read only inside the tick.
                Timer180.Start()
            Else
                Timer180.Stop()
            End If
            ' Timer323 follows ExternPicSelect1, but only when FrontPicTimAct1 changes; toggling
            ' ExternPicSelect1 alone does not reach Timer323 through this handler, and Timer323
            ' starts even when FrontPicTimAct1 has just been unchecked.
            If ExternPicSelect1.CheckState = CheckState.Checked Then
                Timer323.Start()
            Else
                Timer323.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Acts only when FrntPicZoom1 is checked; otherwise the click changes nothing and shows
    ''' nothing.
    ''' </summary>
    Public Sub FrntPicSZSv1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv1.Click
        Try

            If FrntPicZoom1.CheckState = CheckState.Checked Then
                ' The implicit String-to-Integer conversion turns "320" into 320, while empty or
                ' non-numeric text throws; both boxes are converted before DjPicbox1 or the
                ' settings are touched, so bad input in either changes nothing.
                Dim picWidth As Integer = FrontPicW1.Text
                Dim picHeight As Integer = FrontPicH1.Text
                ' Resizing happens before saving, so if Save fails the box keeps its new size even
                ' though the warning reports the save as failed.
                Me.DjPicbox1.Visible = True
                Me.DjPicbox1.Size = New System.Drawing.Size(picWidth, picHeight)
                ' The raw text is stored rather than the converted numbers, so an entry such as
                ' "320.4" resizes to 320 yet is saved exactly as typed.
                My.Settings.FrontPicZa1 = FrontPicW1.Text
                My.Settings.FrontPicZb1 = FrontPicH1.Text
                My.Settings.Save()

            End If

        Catch ex As Exception
            ' Any failure, including a bad number, shows the same English and Spanish warning, so
            ' the message does not say which step failed.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub


    ''' <summary>
    ''' Same pairing as FrontPicTimAct1: this box drives Timer181, and ExternPicSelect2 decides
    ''' Timer324 only when this box changes.
    ''' </summary>
    Public Sub FrontPicTimAct2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct2.CheckedChanged
        Try
            If FrontPicTimAct2.CheckState = CheckState.Checked Then
                Timer181.Start()
            Else
                Timer181.Stop()
            End If
            If ExternPicSelect2.CheckState = CheckState.Checked Then
                Timer324.Start()
            Else
                Timer324.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pairing: this box drives Timer182, and ExternPicSelect3 decides Timer325 only when this
    ''' box changes.
    ''' </summary>
    Public Sub FrontPicTimAct3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct3.CheckedChanged
        Try
            If FrontPicTimAct3.CheckState = CheckState.Checked Then
                Timer182.Start()
            Else
                Timer182.Stop()
            End If
            If ExternPicSelect3.CheckState = CheckState.Checked Then
                Timer325.Start()
            Else
                Timer325.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pairing: this box drives Timer183, and ExternPicSelect4 decides Timer326 only when this
    ''' box changes.
    ''' </summary>
    Public Sub FrontPicTimAct4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct4.CheckedChanged
        Try
            If FrontPicTimAct4.CheckState = CheckState.Checked Then
                Timer183.Start()
            Else
                Timer183.Stop()
            End If
            If ExternPicSelect4.CheckState = CheckState.Checked Then
                Timer326.Start()
            Else
                Timer326.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

' Check-box handlers start and stop Windows Forms timers, and the timer Tick handlers animate
' picture boxes on the form. One group of ticks slides a picture box left and wraps it back to the
' right edge, and another shrinks a picture box and restores a fixed size when it runs out. Every
' tick reads its speed and timing from text boxes, so edits to those boxes take effect on the next
' tick without restarting anything. The PicChngeSel selection boxes decide which pictures a scroll
' or shrink toggle affects, and they are read only when the toggle changes. The rest of the time
' the tick handlers run independently, and each one catches and discards its own errors.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills an empty TextTimingox3 with 7, then starts Timer207 when the box is Checked and stops
    ''' it for Unchecked or Indeterminate. Both branches run the same start/stop logic, so the only
    ''' effect of an empty field is that it gets the default text.
    ''' </summary>
    Public Sub TextSelectBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TextSelectBox3.CheckedChanged
        Try

            Dim TimingVerification As String

            ' Only the empty string counts as missing; spaces or non-numeric text are left as
            ' typed and the timer still follows the check box.
            TimingVerification = TextTimingox3.Text

            If TimingVerification = "" Then
                TextTimingox3.Text = "7"
                If TextSelectBox3.CheckState = CheckState.Checked Then
                    Timer207.Start()
                Else
                    Timer207.Stop()

                End If

            Else
                If TextSelectBox3.CheckState = CheckState.Checked Then
                    Timer207.Start()
                Else
                    Timer207.Stop()

                End If

            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as box 3: an empty TextTimingox4 gets 8, and then Timer208 follows the check
    ''' state. The default is always the box number plus 4.
    ''' </summary>
    Public Sub TextSelectBox4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TextSelectBox4.CheckedChanged
        Try

            Dim TimingVerification As String

            TimingVerification = TextTimingox4.Text

            If TimingVerification = "" Then
                TextTimingox4.Text = "8"
                If TextSelectBox4.CheckState = CheckState.Checked Then
                    Timer208.Start()
                Else
                    Timer208.Stop()

                End If

            Else
                If TextSelectBox4.CheckState = CheckState.Checked Then
                    Timer208.Start()
                Else
                    Timer208.Stop()

                End If

            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern: an empty TextTimingox5 gets 9, then Timer209 follows the check box.
    ''' </summary>
    Public Sub TextSelectBox5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TextSelectBox5.CheckedChanged
        Try

            Dim TimingVerification As String

            TimingVerification = TextTimingox5.Text

            If TimingVerification = "" Then
                TextTimingox5.Text = "9"
                If TextSelectBox5.CheckState = CheckState.Checked Then
                    Timer209.Start()
                Else
                    Timer209.Stop()

                End If

            Else


                If TextSelectBox5.CheckState = CheckState.Checked Then
                    Timer209.Start()
                Else
                    Timer209.Stop()

                End If
            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern: an empty TextTimingox6 gets 10, and then Timer210 runs only while
    ''' TextSelectBox6 is Checked.
    ''' </summary>
    Public Sub TextSelectBox6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TextSelectBox6.CheckedChanged
        Try

            Dim TimingVerification As String

            TimingVerification = TextTimingox6.Text

            If TimingVerification = "" Then
                TextTimingox6.Text = "10"
                If TextSelectBox6.CheckState = CheckState.Checked Then
                    Timer210.Start()
                Else
                    Timer210.Stop()

                End If

            Else
                If TextSelectBox6.CheckState = CheckState.Checked Then
                    Timer210.Start()
                Else
                    Timer210.Stop()

                End If

            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern: an empty TextTimingox7 gets 11, and then Timer211 runs only while
    ''' TextSelectBox7 is Checked.
    ''' </summary>
    Public Sub TextSelectBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TextSelectBox7.CheckedChanged
        Try

            Dim TimingVerification As String

            TimingVerification = TextTimingox7.Text

            If TimingVerification = "" Then
                TextTimingox7.Text = "11"
                If TextSelectBox7.CheckState = CheckState.Checked Then
                    Timer211.Start()
                Else
                    Timer211.Stop()

                End If

            Else
                If TextSelectBox7.CheckState = CheckState.Checked Then
                    Timer211.Start()
                Else
                    Timer211.Stop()

                End If

            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern: an empty TextTimingox8 gets 12, and then Timer212 runs only while
    ''' TextSelectBox8 is Checked.
    ''' </summary>
    Public Sub TextSelectBox8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TextSelectBox8.CheckedChanged
        Try

            Dim TimingVerification As String

            TimingVerification = TextTimingox8.Text

            If TimingVerification = "" Then
                TextTimingox8.Text = "12"
                If TextSelectBox8.CheckState = CheckState.Checked Then
                    Timer212.Start()
                Else
                    Timer212.Stop()

                End If

            Else
                If TextSelectBox8.CheckState = CheckState.Checked Then
                    Timer212.Start()
                Else
                    Timer212.Stop()

                End If

            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each tick slides DjPicbox1 left by the group-1 speed. Once it has gone a full form width off
    ''' the left edge, the tick puts it back at the right edge so it scrolls in again.
    ''' </summary>
    Public Sub Timer237_Tick(sender As System.Object, e As System.EventArgs) Handles Timer237.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            ' The text is converted to Integer implicitly. Empty or non-numeric speed text throws,
            ' the Catch swallows it, and the picture stays put for that tick while the timer keeps
            ' running. Timing text that does not convert leaves the interval as it was.
            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                ' The inner Try keeps a bad timing value from cancelling the move. A value above
                ' 214748364 overflows when multiplied by 10, and that OverflowException also lands
                ' in this inner Catch.
                PictureXDistance = PicScrollTimingInput1.Text
                ' The timing input counts in tens of milliseconds: 5 gives a 50 ms interval. Zero
                ' or less makes the Interval setter throw; the interval then stays as it was and
                ' the move still happens. The new interval only affects later ticks.
                Timer237.Interval = PictureXDistance * 10
            Catch
            End Try

            ' Subtracting moves the box left. A negative speed moves it right instead, and then
            ' the wrap test below does not bring it back.
            DjPicbox1.Left = DjPicbox1.Left - PictureEnterSpeed
            ' The test uses the form's width, not the picture's. For example, with a form 800
            ' wide, Left at -795 and speed 10, the new Left is -805, which is at or below -800, so
            ' Left jumps to 800, just past the right edge. A picture narrower than the form is
            ' already out of sight before the wrap.
            If DjPicbox1.Left <= -(Me.Width) Then
                DjPicbox1.Left = Me.Width
            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Pairs PicChngeSel1 to PicChngeSel8 with Timer237 to Timer244, which move DjPicbox1 to
    ''' DjPicbox8. Every selected picture starts or stops with this box, each on its own timer, so
    ''' several can scroll at once.
    ''' </summary>
    Public Sub FotoScrollingChk1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FotoScrollingChk1.CheckedChanged
        ' A selection that is not checked is skipped entirely. A picture that was scrolling keeps
        ' scrolling if its selection is cleared before this box is unchecked, because only
        ' selected pictures are stopped here.
        Try
            'Picciture Box Scrolling related to sellect combo box
            '########################################################################################################################

            'Picciture Box selection combo box 1 , conditional selection

            If PicChngeSel1.CheckState = CheckState.Checked Then
                'Checks and starts picture box 1's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Starting an already running timer leaves it running, so re-checking with the
                    ' same selections does not reset any picture's position.
                    Timer237.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    ' This branch runs only when the box is not Checked. If it is already
                    ' Unchecked, the assignment above leaves it as it is, and this Stop is what
                    ' actually halts DjPicbox1.
                    Timer237.Stop()
                End If
            End If

            'Picciture Box selection combo box 2 , conditional selection

            If PicChngeSel2.CheckState = CheckState.Checked Then
                'Checks and starts picture box 2's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Timer238 reads the same group-1 speed and timing boxes as Timer237, so all
                    ' group-1 pictures share one speed even though they run on separate timers.
                    Timer238.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer238.Stop()
                End If
            End If

            'Picciture Box selection combo box 3 , conditional selection

            If PicChngeSel3.CheckState = CheckState.Checked Then
                'Checks and starts picture box 3's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Selection 3 drives Timer239, which moves DjPicbox3.
                    Timer239.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer239.Stop()
                End If
            End If

            'Picciture Box selection combo box 4 , conditional selection

            If PicChngeSel4.CheckState = CheckState.Checked Then
                'Checks and starts picture box 4's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Selection 4 drives Timer240, which moves DjPicbox4.
                    Timer240.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer240.Stop()
                End If
            End If

            'Picciture Box selection combo box 5 , conditional selection

            If PicChngeSel5.CheckState = CheckState.Checked Then
                'Checks and starts picture box 5's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Selection 5 drives Timer241, which moves DjPicbox5.
                    Timer241.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer241.Stop()
                End If
            End If

            'Picciture Box selection combo box 6 , conditional selection

            If PicChngeSel6.CheckState = CheckState.Checked Then
                'Checks and starts picture box 6's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Selection 6 drives Timer242, which moves DjPicbox6.
                    Timer242.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer242.Stop()
                End If
            End If

            'Picciture Box selection combo box 7 , conditional selection

            If PicChngeSel7.CheckState = CheckState.Checked Then
                'Checks and starts picture box 7's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Selection 7 drives Timer243, which moves DjPicbox7.
                    Timer243.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer243.Stop()
                End If
            End If

            'Picciture Box selection combo box 8 , conditional selection

            If PicChngeSel8.CheckState = CheckState.Checked Then
                'Checks and starts picture box 8's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    ' Selection 8 drives Timer244, which moves DjPicbox8.
                    Timer244.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk1.CheckState = CheckState.Unchecked
                    Timer244.Stop()
                End If
            End If
            '########################################################################################################################

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Second scroll group: PicChngeSel9 to PicChngeSel16 map to Timer245 to Timer252, which move
    ''' CreatePic1 to CreatePic8 using the group-2 speed and timing boxes.
    ''' </summary>
    Public Sub FotoScrollingChk2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FotoScrollingChk2.CheckedChanged
        ' Timer246 to Timer252 also check this box on every tick and stop themselves when it is
        ' not Checked. For those seven, unchecking halts them on their next tick even if their
        ' selection was cleared first. Timer245 has no such check and stops only through this
        ' handler.
        Try

            'Picciture Box Scrolling related to sellect combo box
            '########################################################################################################################

            'Picciture Box selection combo box 9 , conditional selection

            If PicChngeSel9.CheckState = CheckState.Checked Then
                'Checks and starts picture box 9's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    ' Timer245 is the only group-2 timer without a check of its own, so this Stop
                    ' and the one below are the only ways it halts here.
                    Timer245.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer245.Stop()
                End If
            End If

            'Picciture Box selection combo box 10 , conditional selection

            If PicChngeSel10.CheckState = CheckState.Checked Then
                'Checks and starts picture box 10's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    ' Timer246 moves CreatePic2. If it is missed here, its own tick still stops it
                    ' once this box is unchecked.
                    Timer246.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer246.Stop()
                End If
            End If

            'Picciture Box selection combo box 11 , conditional selection

            If PicChngeSel11.CheckState = CheckState.Checked Then
                'Checks and starts picture box 11's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer247.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer247.Stop()
                End If
            End If

            'Picciture Box selection combo box 12 , conditional selection

            If PicChngeSel12.CheckState = CheckState.Checked Then
                'Checks and starts picture box 12's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer248.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer248.Stop()
                End If
            End If

            'Picciture Box selection combo box 13 , conditional selection

            If PicChngeSel13.CheckState = CheckState.Checked Then
                'Checks and starts picture box 13's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer249.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer249.Stop()
                End If
            End If

            'Picciture Box selection combo box 14 , conditional selection

            If PicChngeSel14.CheckState = CheckState.Checked Then
                'Checks and starts picture box 14's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer250.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer250.Stop()
                End If
            End If

            'Picciture Box selection combo box 15 , conditional selection

            If PicChngeSel15.CheckState = CheckState.Checked Then
                'Checks and starts picture box 15's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer251.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer251.Stop()
                End If
            End If

            'Picciture Box selection combo box 16 , conditional selection

            If PicChngeSel16.CheckState = CheckState.Checked Then
                'Checks and starts picture box 16's scrolling timer, selects the picturebox correctly
                If FotoScrollingChk2.CheckState = CheckState.Checked Then
                    Timer252.Start()
                Else
                    'Stops Scrolling Timer
                    FotoScrollingChk2.CheckState = CheckState.Unchecked
                    Timer252.Stop()
                End If
            End If
            '########################################################################################################################

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as Timer237_Tick, but for DjPicbox2. It moves by the group-1 speed and wraps at the
    ''' form width.
    ''' </summary>
    Public Sub Timer238_Tick(sender As System.Object, e As System.EventArgs) Handles Timer238.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                ' Timer237 to Timer244 each reset their own Interval from this one box, so a new
                ' timing value reaches every running group-1 timer on its next tick.
                PictureXDistance = PicScrollTimingInput1.Text
                Timer238.Interval = PictureXDistance * 10
            Catch
            End Try

            DjPicbox2.Left = DjPicbox2.Left - PictureEnterSpeed
            ' With a form 600 wide and speed 25, a box starting at Left 0 reaches -600 after 24
            ' ticks and then jumps to 600.
            If DjPicbox2.Left <= -(Me.Width) Then
                DjPicbox2.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same scroll step for DjPicbox3, driven by the shared group-1 inputs.
    ''' </summary>
    Public Sub Timer239_Tick(sender As System.Object, e As System.EventArgs) Handles Timer239.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                PictureXDistance = PicScrollTimingInput1.Text
                Timer239.Interval = PictureXDistance * 10
            Catch
            End Try

            DjPicbox3.Left = DjPicbox3.Left - PictureEnterSpeed
            If DjPicbox3.Left <= -(Me.Width) Then
                DjPicbox3.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same scroll step for DjPicbox4, driven by the shared group-1 inputs.
    ''' </summary>
    Public Sub Timer240_Tick(sender As System.Object, e As System.EventArgs) Handles Timer240.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                PictureXDistance = PicScrollTimingInput1.Text
                Timer240.Interval = PictureXDistance * 10
            Catch
            End Try

            DjPicbox4.Left = DjPicbox4.Left - PictureEnterSpeed
            If DjPicbox4.Left <= -(Me.Width) Then
                DjPicbox4.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same scroll step for DjPicbox5, driven by the shared group-1 inputs.
    ''' </summary>
    Public Sub Timer241_Tick(sender As System.Object, e As System.EventArgs) Handles Timer241.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                PictureXDistance = PicScrollTimingInput1.Text
                Timer241.Interval = PictureXDistance * 10
            Catch
            End Try

            DjPicbox5.Left = DjPicbox5.Left - PictureEnterSpeed
            If DjPicbox5.Left <= -(Me.Width) Then
                DjPicbox5.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same scroll step for DjPicbox6, driven by the shared group-1 inputs.
    ''' </summary>
    Public Sub Timer242_Tick(sender As System.Object, e As System.EventArgs) Handles Timer242.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                PictureXDistance = PicScrollTimingInput1.Text
                Timer242.Interval = PictureXDistance * 10
            Catch
            End Try

            DjPicbox6.Left = DjPicbox6.Left - PictureEnterSpeed
            If DjPicbox6.Left <= -(Me.Width) Then
                DjPicbox6.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same scroll step for DjPicbox7, driven by the shared group-1 inputs.
    ''' </summary>
    Public Sub Timer243_Tick(sender As System.Object, e As System.EventArgs) Handles Timer243.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                PictureXDistance = PicScrollTimingInput1.Text
                Timer243.Interval = PictureXDistance * 10
            Catch
            End Try

            DjPicbox7.Left = DjPicbox7.Left - PictureEnterSpeed
            If DjPicbox7.Left <= -(Me.Width) Then
                DjPicbox7.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same scroll step for DjPicbox8, driven by the shared group-1 inputs.
    ''' </summary>
    Public Sub Timer244_Tick(sender As System.Object, e As System.EventArgs) Handles Timer244.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            PictureEnterSpeed = PicScrollTInputAcross1.Text
            Try
                PictureXDistance = PicScrollTimingInput1.Text
                Timer244.Interval = PictureXDistance * 10
            Catch
            End Try

            DjPicbox8.Left = DjPicbox8.Left - PictureEnterSpeed
            If DjPicbox8.Left <= -(Me.Width) Then
                DjPicbox8.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Scrolls CreatePic1 using the group-2 speed and timing boxes. It keeps ticking until
    ''' FotoScrollingChk2_CheckedChanged stops it, because it does not check FotoScrollingChk2
    ''' itself.
    ''' </summary>
    Public Sub Timer245_Tick(sender As System.Object, e As System.EventArgs) Handles Timer245.Tick
        Try
            Dim PictureEnterSpeed As Integer

            Dim PictureXDistance As Integer

            ' Text such as 2.5 is converted to Integer with rounding to the nearest even number,
            ' so 2.5 moves 2 pixels and 3.5 moves 4.
            PictureEnterSpeed = PicScrollTInputAcross2.Text
            Try
                PictureXDistance = PicScrollTimingInput2.Text
                Timer245.Interval = PictureXDistance * 10
            Catch
            End Try

            CreatePic1.Left = CreatePic1.Left - PictureEnterSpeed
            If CreatePic1.Left <= -(Me.Width) Then
                CreatePic1.Left = Me.Width
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Scrolls CreatePic2 with the group-2 inputs, but only while FotoScrollingChk2 is Checked.
    ''' </summary>
    Public Sub Timer246_Tick(sender As System.Object, e As System.EventArgs) Handles Timer246.Tick
        Try

            ' Because this check runs on every tick, an Indeterminate or Unchecked box halts the
            ' timer on its next tick without moving the picture.
            If FotoScrollingChk2.CheckState = CheckState.Checked Then
                Dim PictureEnterSpeed As Integer

                Dim PictureXDistance As Integer

                PictureEnterSpeed = PicScrollTInputAcross2.Text
                Try
                    PictureXDistance = PicScrollTimingInput2.Text
                    Timer246.Interval = PictureXDistance * 10
                Catch
                End Try

                CreatePic2.Left = CreatePic2.Left - PictureEnterSpeed
                If CreatePic2.Left <= -(Me.Width) Then
                    CreatePic2.Left = Me.Width

                End If

            Else

                ' After Stop, no further ticks arrive until FotoScrollingChk2_CheckedChanged
                ' starts this timer again.
                Timer246.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same guarded scroll step for CreatePic3. It stops itself once FotoScrollingChk2 is no longer
    ''' Checked.
    ''' </summary>
    Public Sub Timer247_Tick(sender As System.Object, e As System.EventArgs) Handles Timer247.Tick
        Try

            If FotoScrollingChk2.CheckState = CheckState.Checked Then
                Dim PictureEnterSpeed As Integer

                Dim PictureXDistance As Integer

                PictureEnterSpeed = PicScrollTInputAcross2.Text
                Try
                    PictureXDistance = PicScrollTimingInput2.Text
                    Timer247.Interval = PictureXDistance * 10
                Catch
                End Try

                CreatePic3.Left = CreatePic3.Left - PictureEnterSpeed
                If CreatePic3.Left <= -(Me.Width) Then
                    CreatePic3.Left = Me.Width

                End If

            Else

                Timer247.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same guarded scroll step for CreatePic4. It stops itself once FotoScrollingChk2 is no longer
    ''' Checked.
    ''' </summary>
    Public Sub Timer248_Tick(sender As System.Object, e As System.EventArgs) Handles Timer248.Tick
        Try

            If FotoScrollingChk2.CheckState = CheckState.Checked Then
                Dim PictureEnterSpeed As Integer

                Dim PictureXDistance As Integer

                PictureEnterSpeed = PicScrollTInputAcross2.Text
                Try
                    PictureXDistance = PicScrollTimingInput2.Text
                    Timer248.Interval = PictureXDistance * 10
                Catch
                End Try

                CreatePic4.Left = CreatePic4.Left - PictureEnterSpeed
                If CreatePic4.Left <= -(Me.Width) Then
                    CreatePic4.Left = Me.Width

                End If

            Else

                Timer248.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same guarded scroll step for CreatePic5. It stops itself once FotoScrollingChk2 is no longer
    ''' Checked.
    ''' </summary>
    Public Sub Timer249_Tick(sender As System.Object, e As System.EventArgs) Handles Timer249.Tick
        Try

            If FotoScrollingChk2.CheckState = CheckState.Checked Then
                Dim PictureEnterSpeed As Integer

                Dim PictureXDistance As Integer

                PictureEnterSpeed = PicScrollTInputAcross2.Text
                Try
                    PictureXDistance = PicScrollTimingInput2.Text
                    Timer249.Interval = PictureXDistance * 10
                Catch
                End Try

                CreatePic5.Left = CreatePic5.Left - PictureEnterSpeed
                If CreatePic5.Left <= -(Me.Width) Then
                    CreatePic5.Left = Me.Width

                End If

            Else

                Timer249.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same guarded scroll step for CreatePic6. It stops itself once FotoScrollingChk2 is no longer
    ''' Checked.
    ''' </summary>
    Public Sub Timer250_Tick(sender As System.Object, e As System.EventArgs) Handles Timer250.Tick
        Try

            If FotoScrollingChk2.CheckState = CheckState.Checked Then
                Dim PictureEnterSpeed As Integer

                Dim PictureXDistance As Integer

                PictureEnterSpeed = PicScrollTInputAcross2.Text
                Try
                    PictureXDistance = PicScrollTimingInput2.Text
                    Timer250.Interval = PictureXDistance * 10
                Catch
                End Try

                CreatePic6.Left = CreatePic6.Left - PictureEnterSpeed
                If CreatePic6.Left <= -(Me.Width) Then
                    CreatePic6.Left = Me.Width

                End If

            Else

                Timer250.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same guarded scroll step for CreatePic7. It stops itself once FotoScrollingChk2 is no longer
    ''' Checked.
    ''' </summary>
    Public Sub Timer251_Tick(sender As System.Object, e As System.EventArgs) Handles Timer251.Tick
        Try

            If FotoScrollingChk2.CheckState = CheckState.Checked Then
                Dim PictureEnterSpeed As Integer

                Dim PictureXDistance As Integer

                PictureEnterSpeed = PicScrollTInputAcross2.Text
                Try
                    PictureXDistance = PicScrollTimingInput2.Text
                    Timer251.Interval = PictureXDistance * 10
                Catch
                End Try

                CreatePic7.Left = CreatePic7.Left - PictureEnterSpeed
                If CreatePic7.Left <= -(Me.Width) Then
                    CreatePic7.Left = Me.Width

                End If

            Else

                Timer251.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same guarded scroll step for CreatePic8. It stops itself once FotoScrollingChk2 is no longer
    ''' Checked.
    ''' </summary>
    Public Sub Timer252_Tick(sender As System.Object, e As System.EventArgs) Handles Timer252.Tick
        Try

            If FotoScrollingChk2.CheckState = CheckState.Checked Then
                Dim PictureEnterSpeed As Integer

                Dim PictureXDistance As Integer

                PictureEnterSpeed = PicScrollTInputAcross2.Text
                Try
                    PictureXDistance = PicScrollTimingInput2.Text
                    Timer252.Interval = PictureXDistance * 10
                Catch
                End Try

                CreatePic8.Left = CreatePic8.Left - PictureEnterSpeed
                If CreatePic8.Left <= -(Me.Width) Then
                    CreatePic8.Left = Me.Width

                End If

            Else

                Timer252.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each tick shrinks DjPicbox1 by the same step in height and width, and restores a fixed size
    ''' when either dimension reaches exactly zero. The interval is not changed here.
    ''' </summary>
    Public Sub Timer253_Tick(sender As System.Object, e As System.EventArgs) Handles Timer253.Tick
        Try
            Dim PictureSpeed As Integer

            ' A non-numeric size step throws here, and the Catch skips the whole tick, so the box
            ' keeps its size.
            PictureSpeed = PictureSizingInp1.Text


            'Seting the Y axis Property (height)
            DjPicbox1.Height = DjPicbox1.Height - PictureSpeed
            'Seting the X axis Property (width)
            DjPicbox1.Width = DjPicbox1.Width - PictureSpeed

            ' Or evaluates both sides, and either dimension hitting exactly 0 triggers the reset.
            ' For example, starting at 868 by 605 with a step of 5, the height reaches 0 after 121
            ' ticks while the width is still 263, and the box is restored.
            If DjPicbox1.Height = 0 Or DjPicbox1.Width = 0 Then

                ' The restored size is always 868 by 605, whatever size the box had when shrinking
                ' began.
                DjPicbox1.Size = New System.Drawing.Size(868, 605)

            End If


        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same shrink step as Timer253_Tick, but for DjPicbox8, with its own restored size of 217 by
    ''' 305.
    ''' </summary>
    Public Sub Timer260_Tick(sender As System.Object, e As System.EventArgs) Handles Timer260.Tick
        Try
            Dim PictureSpeed As Integer

            PictureSpeed = PictureSizingInp1.Text


            'Seting the Y axis Property (height)
            DjPicbox8.Height = DjPicbox8.Height - PictureSpeed
            'Seting the X axis Property (width)
            DjPicbox8.Width = DjPicbox8.Width - PictureSpeed

            ' With a step of 7 starting from 217 by 305, the width reaches 0 after 31 ticks while
            ' the height is 88, so the box is reset. A step that divides neither dimension exactly
            ' never makes either one equal 0.
            If DjPicbox8.Height = 0 Or DjPicbox8.Width = 0 Then

                DjPicbox8.Size = New System.Drawing.Size(217, 305)
            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Although named PictureSizingChk1, this handler is wired to PicShrinkSizeChk1. It maps
    ''' PicChngeSel1 to PicChngeSel8 onto the shrink timers Timer253 to Timer260, which match
    ''' DjPicbox1 to DjPicbox8.
    ''' </summary>
    Public Sub PictureSizingChk1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles PicShrinkSizeChk1.CheckedChanged
        Try
            ' Only the Checked state starts anything; Indeterminate falls to the Else branch and
            ' stops every shrink timer.
            If PicShrinkSizeChk1.CheckState = CheckState.Checked Then
                '########################################################################################################################

                If PicChngeSel1.CheckState = CheckState.Checked Then
                    Timer253.Start()
                Else
                    Timer253.Stop()
                End If

                If PicChngeSel2.CheckState = CheckState.Checked Then
                    ' Timer254 pairs with the second selection, following the same order as the
                    ' scroll timers.
                    Timer254.Start()
                Else
                    Timer254.Stop()
                End If

                If PicChngeSel3.CheckState = CheckState.Checked Then
                    Timer255.Start()
                Else
                    Timer255.Stop()
                End If

                If PicChngeSel4.CheckState = CheckState.Checked Then
                    Timer256.Start()
                Else
                    Timer256.Stop()
                End If

                If PicChngeSel5.CheckState = CheckState.Checked Then
                    Timer257.Start()
                Else
                    Timer257.Stop()
                End If

                If PicChngeSel6.CheckState = CheckState.Checked Then
                    Timer258.Start()
                Else
                    Timer258.Stop()
                End If

                If PicChngeSel7.CheckState = CheckState.Checked Then
                    Timer259.Start()
                Else
                    Timer259.Stop()
                End If

                If PicChngeSel8.CheckState = CheckState.Checked Then
                    ' Selection 8 drives Timer260, whose tick shrinks DjPicbox8 and restores it to
                    ' 217 by 305.
                    Timer260.Start()
                Else
                    Timer260.Stop()
                End If
                '########################################################################################################################

            Else
                ' This is reached only when the box is not Checked. If it is already Unchecked,
                ' the assignment leaves it as it is.
                PicShrinkSizeChk1.CheckState = CheckState.Unchecked
                ' All eight shrink timers are stopped whatever the selections are. Each picture
                ' keeps the size it had shrunk to, because nothing here restores it.
                Timer253.Stop()
                Timer254.Stop()
                Timer255.Stop()
                Timer256.Stop()
                Timer257.Stop()
                Timer258.Stop()
                Timer259.Stop()
                Timer260.Stop()
            End If
        Catch
        End Try
    End Sub

End Class

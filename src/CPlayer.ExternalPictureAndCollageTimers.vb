' Event handlers of the CPlayer form that drive two sets of eight pictures. Timer315 through
' Timer322 each give one picture box in the collage window a random size of up to 1023 by 1023
' pixels, and CollagWithTimChk starts or stops all eight together while switching their docking.
' Timer323 through Timer330 each move and resize one of Screener.Pic1 to Pic8, but only while the
' matching FrontPicTimAct check box is checked; their periods in seconds come from FrontPicTimng1
' to FrontPicTimng8, which the ExternPicSelect handlers prefill with defaults. The remaining
' handlers show or hide panels and change the collage window's border and window state inside Try
' blocks that discard any exception.
Option Compare Text

Imports WMPLib
Imports AxWMPLib
Imports SHDocVw
Imports AxSHDocVw
Imports AxAcroPDFLib
Imports AxShockwaveFlashObjects

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on both checking and unchecking, but only fills FrontPicTimng2 when it is empty, so a
    ''' value the user typed is never overwritten. The default of 6 becomes a 6000 ms interval the
    ''' next time Timer324 ticks.
    ''' </summary>
    Private Sub ExternPicSelect2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect2.CheckedChanged
        If FrontPicTimng2.Text = "" Then
            FrontPicTimng2.Text = ("6")
        End If
    End Sub

    ''' <summary>
    ''' Same empty-only default as above, here 7 seconds in FrontPicTimng3, which Timer325 reads on
    ''' each tick.
    ''' </summary>
    Private Sub ExternPicSelect3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect3.CheckedChanged
        If FrontPicTimng3.Text = "" Then
            FrontPicTimng3.Text = ("7")
        End If
    End Sub

    ''' <summary>
    ''' Same empty-only default, 8 seconds in FrontPicTimng4, read by Timer326.
    ''' </summary>
    Private Sub ExternPicSelect4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect4.CheckedChanged
        If FrontPicTimng4.Text = "" Then
            FrontPicTimng4.Text = ("8")
        End If
    End Sub

    ''' <summary>
    ''' Same empty-only default, 9 seconds in FrontPicTimng5, read by Timer327.
    ''' </summary>
    Private Sub ExternPicSelect5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect5.CheckedChanged
        If FrontPicTimng5.Text = "" Then
            FrontPicTimng5.Text = ("9")
        End If
    End Sub

    ''' <summary>
    ''' Same empty-only default, 10 seconds in FrontPicTimng6, read by Timer328.
    ''' </summary>
    Private Sub ExternPicSelect6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect6.CheckedChanged
        If FrontPicTimng6.Text = "" Then
            FrontPicTimng6.Text = ("10")
        End If
    End Sub

    ''' <summary>
    ''' Same empty-only default, 11 seconds in FrontPicTimng7, read by Timer329.
    ''' </summary>
    Private Sub ExternPicSelect7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect7.CheckedChanged
        If FrontPicTimng7.Text = "" Then
            FrontPicTimng7.Text = ("11")
        End If
    End Sub

    ''' <summary>
    ''' Same empty-only default, 12 seconds in FrontPicTimng8, read by Timer330.
    ''' </summary>
    Private Sub ExternPicSelect8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternPicSelect8.CheckedChanged
        If FrontPicTimng8.Text = "" Then
            FrontPicTimng8.Text = ("12")
        End If
    End Sub

    ''' <summary>
    ''' Gives collage.PictureBox1 a new random size each time it fires. CollagWithTimChk starts it
    ''' and undocks the box first, so the size is not overridden by the parent's layout. The first
    ''' wait after Start uses whatever interval the timer already had; PicListTime9 applies from the
    ''' first tick on.
    ''' </summary>
    Private Sub Timer315_Tick(sender As System.Object, e As System.EventArgs) Handles Timer315.Tick
        Try
            ' The interval comes from PicListTime9 in seconds and is reread on every tick. Text
            ' CInt cannot convert, a value below 1, or one that overflows after multiplying by
            ' 1000 throws; the interval then stays unchanged and the size is still drawn.
            Try
                Timer315.Interval = CInt(PicListTime9.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            ' Seeding each generator from its own Guid hash gives r1 and r2 separate seeds even
            ' though they are created at the same moment, so width and height are drawn
            ' independently rather than from the same sequence.
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so each side is 0 to 1023 pixels; a 0 leaves
            ' the box with no extent in that direction until a later tick.
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox1.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides the web and pictures panel; ExtpClose_Click does the same, so either button closes it.
    ''' </summary>
    Private Sub WebPiclose_Click(sender As System.Object, e As System.EventArgs) Handles WebPiclose.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer315_Tick for collage.PictureBox2, with its period from PicListTime10 in
    ''' seconds.
    ''' </summary>
    Private Sub Timer316_Tick(sender As System.Object, e As System.EventArgs) Handles Timer316.Tick
        Try
            Try
                Timer316.Interval = CInt(PicListTime10.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox2.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for collage.PictureBox3, period from PicListTime11; a value of 4 gives 4000 ms.
    ''' </summary>
    Private Sub Timer317_Tick(sender As System.Object, e As System.EventArgs) Handles Timer317.Tick
        Try
            Try
                Timer317.Interval = CInt(PicListTime11.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox3.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for collage.PictureBox4, period from PicListTime12.
    ''' </summary>
    Private Sub Timer318_Tick(sender As System.Object, e As System.EventArgs) Handles Timer318.Tick
        Try
            Try
                Timer318.Interval = CInt(PicListTime12.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox4.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for collage.PictureBox5, period from PicListTime13.
    ''' </summary>
    Private Sub Timer319_Tick(sender As System.Object, e As System.EventArgs) Handles Timer319.Tick
        Try
            Try
                Timer319.Interval = CInt(PicListTime13.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox5.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for collage.PictureBox6, period from PicListTime14.
    ''' </summary>
    Private Sub Timer320_Tick(sender As System.Object, e As System.EventArgs) Handles Timer320.Tick
        Try
            Try
                Timer320.Interval = CInt(PicListTime14.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox6.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for collage.PictureBox7, period from PicListTime15.
    ''' </summary>
    Private Sub Timer321_Tick(sender As System.Object, e As System.EventArgs) Handles Timer321.Tick
        Try
            Try
                Timer321.Interval = CInt(PicListTime15.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox7.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for collage.PictureBox8, period from PicListTime16.
    ''' </summary>
    Private Sub Timer322_Tick(sender As System.Object, e As System.EventArgs) Handles Timer322.Tick
        Try
            Try
                Timer322.Interval = CInt(PicListTime16.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer
            Dim r1 As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            x = r1.Next(0, 1024)
            y = r2.Next(0, 1024)
            collage.PictureBox8.Size = New Size(x, y)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the collage window in both states, then switches all eight picture boxes together.
    ''' Checking undocks each box and starts its timer, because a box docked to Fill is sized by its
    ''' parent and the random sizes from Timer315 to Timer322 would not take effect. Unchecking
    ''' stops the timers and docks each box back to Fill so it again covers its container.
    ''' </summary>
    Private Sub CollagWithTimChk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CollagWithTimChk.CheckedChanged
        Try
            collage.Show()
            If CollagWithTimChk.CheckState = CheckState.Checked Then
                collage.PictureBox1.Dock = DockStyle.None
                Timer315.Start()
                collage.PictureBox2.Dock = DockStyle.None
                Timer316.Start()
                collage.PictureBox3.Dock = DockStyle.None
                Timer317.Start()
                collage.PictureBox4.Dock = DockStyle.None
                Timer318.Start()
                collage.PictureBox5.Dock = DockStyle.None
                Timer319.Start()
                collage.PictureBox6.Dock = DockStyle.None
                Timer320.Start()
                collage.PictureBox7.Dock = DockStyle.None
                Timer321.Start()
                collage.PictureBox8.Dock = DockStyle.None
                Timer322.Start()
            Else
                ' Docking to Fill replaces whatever random size the last tick set.
                collage.PictureBox1.Dock = DockStyle.Fill
                Timer315.Stop()
                collage.PictureBox2.Dock = DockStyle.Fill
                Timer316.Stop()
                collage.PictureBox3.Dock = DockStyle.Fill
                Timer317.Stop()
                collage.PictureBox4.Dock = DockStyle.Fill
                Timer318.Stop()
                collage.PictureBox5.Dock = DockStyle.Fill
                Timer319.Stop()
                collage.PictureBox6.Dock = DockStyle.Fill
                Timer320.Stop()
                collage.PictureBox7.Dock = DockStyle.Fill
                Timer321.Stop()
                collage.PictureBox8.Dock = DockStyle.Fill
                Timer322.Stop()
            End If
        Catch
        End Try
    End Sub

    Private Sub ActvCollageChk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ActvCollageChk.CheckedChanged

    End Sub

    Private Sub ExtpClose_Click(sender As System.Object, e As System.EventArgs) Handles ExtpClose.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves and resizes Screener.Pic1 while FrontPicTimAct1 is checked. When it is unchecked the
    ''' tick still rereads the interval and draws numbers, but nothing on screen changes.
    ''' </summary>
    Private Sub Timer323_Tick(sender As System.Object, e As System.EventArgs) Handles Timer323.Tick

        Try
            ' The timing is read again on every tick, so an edited value takes effect from the
            ' next tick. Empty or non-numeric text, a value below 1, or a number that overflows
            ' when multiplied by 1000 makes this line throw. The timer then keeps its previous
            ' interval, and the move still runs.
            Try
                Timer323.Interval = CInt(FrontPicTimng1.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            ' x, a and c come from a1, and y, b and d from a2; each generator has its own
            ' Guid-based seed, so the two sequences differ within the same tick.
            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct1.CheckState = CheckState.Checked Then
                ' x and y are drawn again here, so the values that place the picture are also the
                ' ones the size below uses.
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                ' The point is built as (y, x), so y sets the horizontal position and x the
                ' vertical one, each 0 to 899 pixels.
                Screener.Pic1.Location = New Point(y, x)
            End If
            If FrontPicTimAct1.CheckState = CheckState.Checked Then
                ' Each term is 0 to 899, so either side ranges from -899 to 1798. For example
                ' x=400, c=300, b=200 gives width 500, and a=600, y=100, d=50 gives height 550.
                Screener.Pic1.Size = New Size(x + c - b, a - y + d)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Timer323_Tick for Screener.Pic2, gated by FrontPicTimAct2, with its period
    ''' from FrontPicTimng2 (6 seconds once ExternPicSelect2 has filled it).
    ''' </summary>
    Private Sub Timer324_Tick(sender As System.Object, e As System.EventArgs) Handles Timer324.Tick

        Try
            Try
                Timer324.Interval = CInt(FrontPicTimng2.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct2.CheckState = CheckState.Checked Then
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                Screener.Pic2.Location = New Point(y, x)
            End If
            If FrontPicTimAct2.CheckState = CheckState.Checked Then
                ' With c=500, d=200, b=300 the width is 400; with a=700, y=250, x=50 the height is
                ' 500.
                Screener.Pic2.Size = New Size(c + d - b, a - y + x)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps for Screener.Pic3, gated by FrontPicTimAct3, period from FrontPicTimng3 (default
    ''' 7).
    ''' </summary>
    Private Sub Timer325_Tick(sender As System.Object, e As System.EventArgs) Handles Timer325.Tick

        Try
            Try
                Timer325.Interval = CInt(FrontPicTimng3.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct3.CheckState = CheckState.Checked Then
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                Screener.Pic3.Location = New Point(y, x)
            End If
            If FrontPicTimAct3.CheckState = CheckState.Checked Then
                ' For example d=300, b=200, c=100 gives width 400, and a=500, y=400, x=100 gives
                ' height 200.
                Screener.Pic3.Size = New Size(d + b - c, a - y + x)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps for Screener.Pic4, gated by FrontPicTimAct4, period from FrontPicTimng4 (default
    ''' 8).
    ''' </summary>
    Private Sub Timer326_Tick(sender As System.Object, e As System.EventArgs) Handles Timer326.Tick

        Try
            Try
                Timer326.Interval = CInt(FrontPicTimng4.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct4.CheckState = CheckState.Checked Then
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                Screener.Pic4.Location = New Point(y, x)
            End If
            If FrontPicTimAct4.CheckState = CheckState.Checked Then
                ' With d=100, c=100, b=150 the width is 50; the height uses the same a - y + x as
                ' Timer324 and Timer325.
                Screener.Pic4.Size = New Size(d + c - b, a - y + x)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps for Screener.Pic5, gated by FrontPicTimAct5, period from FrontPicTimng5 (default
    ''' 9).
    ''' </summary>
    Private Sub Timer327_Tick(sender As System.Object, e As System.EventArgs) Handles Timer327.Tick

        Try
            Try
                Timer327.Interval = CInt(FrontPicTimng5.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct5.CheckState = CheckState.Checked Then
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                Screener.Pic5.Location = New Point(y, x)
            End If


            If FrontPicTimAct5.CheckState = CheckState.Checked Then
                ' Here a is subtracted in the width and b leads the height: d=400, c=300, a=200
                ' gives width 500; b=600, y=300, x=100 gives height 400.
                Screener.Pic5.Size = New Size(d + c - a, b - y + x)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps for Screener.Pic6, gated by FrontPicTimAct6, period from FrontPicTimng6 (default
    ''' 10).
    ''' </summary>
    Private Sub Timer328_Tick(sender As System.Object, e As System.EventArgs) Handles Timer328.Tick

        Try
            Try
                Timer328.Interval = CInt(FrontPicTimng6.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct6.CheckState = CheckState.Checked Then
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                Screener.Pic6.Location = New Point(y, x)
            End If
            If FrontPicTimAct6.CheckState = CheckState.Checked Then
                ' The height subtracts x and adds y, where Timer326 subtracts y and adds x: a=500,
                ' x=200, y=100 gives height 400.
                Screener.Pic6.Size = New Size(d + c - b, a - x + y)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps for Screener.Pic7, gated by FrontPicTimAct7, period from FrontPicTimng7 (default
    ''' 11).
    ''' </summary>
    Private Sub Timer329_Tick(sender As System.Object, e As System.EventArgs) Handles Timer329.Tick

        Try
            Try
                Timer329.Interval = CInt(FrontPicTimng7.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct7.CheckState = CheckState.Checked Then
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                Screener.Pic7.Location = New Point(y, x)
            End If
            If FrontPicTimAct7.CheckState = CheckState.Checked Then
                ' The width starts from y, the same value that set the horizontal position, and
                ' the height subtracts d: y=300, c=400, b=100 gives width 600; a=500, d=200, x=100
                ' gives height 400.
                Screener.Pic7.Size = New Size(y + c - b, a - d + x)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps for Screener.Pic8, gated by FrontPicTimAct8, period from FrontPicTimng8 (default
    ''' 12).
    ''' </summary>
    Private Sub Timer330_Tick(sender As System.Object, e As System.EventArgs) Handles Timer330.Tick

        Try
            Try
                Timer330.Interval = CInt(FrontPicTimng8.Text) * 1000
            Catch
            End Try
            Dim x As Integer, y As Integer, a As Integer, b As Integer, c As Integer, d As Integer
            Dim a1 As New Random(Guid.NewGuid().GetHashCode())
            Dim a2 As New Random(Guid.NewGuid().GetHashCode())
            Dim b1 As New Random(Guid.NewGuid().GetHashCode())
            Dim b2 As New Random(Guid.NewGuid().GetHashCode())
            Dim c1 As New Random(Guid.NewGuid().GetHashCode())
            Dim c2 As New Random(Guid.NewGuid().GetHashCode())

            x = a1.Next(0, 900)
            y = a2.Next(0, 900)
            a = a1.Next(0, 900)
            b = a2.Next(0, 900)
            c = a1.Next(0, 900)
            d = a2.Next(0, 900)
            If FrontPicTimAct8.CheckState = CheckState.Checked Then
                x = a1.Next(0, 900)
                y = a2.Next(0, 900)
                Screener.Pic8.Location = New Point(y, x)
            End If
            If FrontPicTimAct8.CheckState = CheckState.Checked Then
                ' Same size formula as Timer326_Tick, so with equal draws Pic4 and Pic8 would get
                ' equal sizes.
                Screener.Pic8.Size = New Size(d + c - b, a - y + x)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the text actions panel at a fixed 593 by 605 pixels; setting the size before showing
    ''' makes it appear at that size however it was left. The other five gotoAmnu handlers do
    ''' exactly the same.
    ''' </summary>
    Private Sub gotoAmnu1a_Click(sender As System.Object, e As System.EventArgs) Handles gotoAmnu1a.Click

        Try
            TextActionsPanel.Size = New Size(593, 605)
            TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gotoAmnu1b_Click(sender As System.Object, e As System.EventArgs) Handles gotoAmnu1b.Click

        Try
            TextActionsPanel.Size = New Size(593, 605)
            TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gotoAmnu1c_Click(sender As System.Object, e As System.EventArgs) Handles gotoAmnu1c.Click

        Try
            TextActionsPanel.Size = New Size(593, 605)
            TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub


    Private Sub gotoAmnu2a_Click(sender As System.Object, e As System.EventArgs) Handles gotoAmnu2a.Click

        Try
            TextActionsPanel.Size = New Size(593, 605)
            TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gotoAmnu2b_Click(sender As System.Object, e As System.EventArgs) Handles gotoAmnu2b.Click

        Try
            TextActionsPanel.Size = New Size(593, 605)
            TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gotoAmnu2c_Click(sender As System.Object, e As System.EventArgs) Handles gotoAmnu2c.Click

        Try
            TextActionsPanel.Size = New Size(593, 605)
            TextActionsPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the collage window without touching docking or timers; CollagWithTimChk also shows it
    ''' whenever it is toggled.
    ''' </summary>
    Private Sub AccessExtCollageI_Click(sender As System.Object, e As System.EventArgs) Handles AccessExtCollageI.Click
        Try
            collage.Show()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Closes the collage window; the eight collage timers are not stopped here.
    ''' </summary>
    Private Sub CloseExtCollageI_Click(sender As System.Object, e As System.EventArgs) Handles CloseExtCollageI.Click
        Try
            collage.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Removing the border also removes the title bar and sizing edges, so the user cannot drag or
    ''' resize the window until ViewCollageBorder1 restores them.
    ''' </summary>
    Private Sub HideCollageBorder1_Click(sender As System.Object, e As System.EventArgs) Handles HideCollageBorder1.Click
        Try
            collage.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sizable brings back the title bar and resizable edges removed by HideCollageBorder1.
    ''' </summary>
    Private Sub ViewCollageBorder1_Click(sender As System.Object, e As System.EventArgs) Handles ViewCollageBorder1.Click
        Try
            collage.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Boxes docked to Fill grow with the window; boxes undocked by CollagWithTimChk keep their
    ''' random sizes.
    ''' </summary>
    Private Sub MaximizeCollageI_Click(sender As System.Object, e As System.EventArgs) Handles MaximizeCollageI.Click
        Try
            collage.WindowState = FormWindowState.Maximized
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Minimizing does not stop the timers, so sizes keep changing while the window is minimized.
    ''' </summary>
    Private Sub MinimizeCollageI_Click(sender As System.Object, e As System.EventArgs) Handles MinimizeCollageI.Click
        Try
            collage.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub


End Class

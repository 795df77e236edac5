' Moves and resizes picture boxes and Screener widgets at random on timer ticks, turns those
' timers on and off from check boxes, and saves picture sizes typed in by hand to the user
' settings. Each tick handler rereads its own interval from a text box, then branches on the
' form's window state. In Normal or Minimized state the picture box is only resized, from draws in
' 0 to 749. Otherwise it is resized and moved, from draws in 0 to 899. Each widget is moved
' whenever WidgActivation is checked. The "all" check boxes set the individual boxes, and each
' individual box's CheckedChanged handler starts or stops the timers.
Imports Microsoft.Win32
Imports PELNELIA.Screener


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Functions"


    ''' <summary>
    ''' Handles each tick of Timer181, which drives picture box 2 and Screener.Widget2. The outer
    ''' Try discards any exception, so a failing step skips the rest of that tick but the timer
    ''' keeps firing. The next tick starts over with fresh random values.
    ''' </summary>
    Public Sub Timer181_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer181.Tick
        Try

            ' The Else branch covers the remaining state, Maximized. Only that branch moves
            ' DjPicbox2 as well as resizing it, and it draws from a wider range.
            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then
                ' The interval is reread from the text box on every tick, so a new timing applies
                ' without restarting the timer. For example, "5" gives 5000 ms. Text that is not a
                ' number, or a value of 0 or less, throws here; the interval is then left as it was
                ' and the rest of the tick still runs.
                Try
                    Timer181.Interval = CInt(FrontPicTimng2.Text) * 1000
                Catch
                End Try

                ' Each generator is seeded from a new Guid hash instead of the clock. Generators
                ' created in the same instant would otherwise start from the same time-based seed
                ' and give the same sequence.
                Dim rxa As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rxb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rya As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ryb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rza As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rzb As New System.Random(Guid.NewGuid().GetHashCode())


                ' xa, ya and za are three successive draws from rxa, and xb, yb and zb are three
                ' draws from rxb. Each value lies in 0 to 749 because the upper bound of Next is
                ' exclusive.
                Dim xa As Integer = rxa.Next(0, 750)
                Dim xb As Integer = rxb.Next(0, 750)

                Dim ya As Integer = rxa.Next(0, 750)
                Dim yb As Integer = rxb.Next(0, 750)

                Dim za As Integer = rxa.Next(0, 750)
                Dim zb As Integer = rxb.Next(0, 750)

                ' Both boxes must be checked, since And needs both sides true. A width of xa + ya
                ' - za can range from -749 to 1498. For example, xa=100, ya=200 and za=50 give a
                ' width of 250. xb=300, yb=400 and zb=100 give a height of 0.
                If FrontPicTimAct2.CheckState = CheckState.Checked And FrontSelect2.CheckState = CheckState.Checked Then
                    DjPicbox2.Size = New Size(xa + ya - za, xb - yb + zb)
                End If

                ' The widget moves whether or not the picture check boxes are set. For example,
                ' za=50, zb=100 and yb=400 give X = -250, and ya=200, xa=100 and xb=300 give Y =
                ' 400.
                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget2.Location = New Point(zb + za - yb, ya - xa + xb)
                End If
            Else
                ' The interval is read the same way as in the other branch. Under VB's default
                ' overflow checking, a value above 2147483 seconds overflows the multiplication by
                ' 1000, so it is dropped like any other bad text.
                Try
                    Timer181.Interval = CInt(FrontPicTimng2.Text) * 1000
                Catch
                End Try

                Dim rx As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rx1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz1 As New System.Random(Guid.NewGuid().GetHashCode())

                ' The maximized branch draws from 0 to 899, so the sums below can reach -899 to
                ' 1798.
                Dim xx As Integer = rx.Next(0, 900)
                Dim xy As Integer = rx1.Next(0, 900)

                Dim yx As Integer = rx.Next(0, 900)
                Dim yy As Integer = rx1.Next(0, 900)

                Dim zx As Integer = rx.Next(0, 900)
                Dim zy As Integer = rx1.Next(0, 900)

                If FrontPicTimAct2.CheckState = CheckState.Checked And FrontSelect2.CheckState = CheckState.Checked Then
                    ' For example, xx=500, yx=300 and zx=100 give a width of 700. xy=200, yy=50
                    ' and zy=400 give a height of 550.
                    DjPicbox2.Size = New Size(xx + yx - zx, xy - yy + zy)
                    ' Using the same draws as the size, the location here is (400+50-200,
                    ' 100-300+500) = (250, 300).
                    DjPicbox2.Location = New Point(zy + yy - xy, zx - yx + xx)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget2.Location = New Point(zy + zx - yy, yx - xy + xx)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles each tick of Timer182. It follows the same steps as Timer181, but for picture box 3
    ''' and Screener.Widget3, with its interval taken from FrontPicTimng3.
    ''' </summary>
    Public Sub Timer182_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer182.Tick
        Try

            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then
                Try
                    Timer182.Interval = CInt(FrontPicTimng3.Text) * 1000
                Catch
                End Try

                Dim rxa As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rxb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rya As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ryb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rza As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rzb As New System.Random(Guid.NewGuid().GetHashCode())


                Dim xa As Integer = rxa.Next(0, 750)
                Dim xb As Integer = rxb.Next(0, 750)

                Dim ya As Integer = rxa.Next(0, 750)
                Dim yb As Integer = rxb.Next(0, 750)

                Dim za As Integer = rxa.Next(0, 750)
                Dim zb As Integer = rxb.Next(0, 750)

                If FrontPicTimAct3.CheckState = CheckState.Checked And FrontSelect3.CheckState = CheckState.Checked Then
                    DjPicbox3.Size = New Size(xa + ya - za, xb - yb + zb)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget3.Location = New Point(zb + za - yb, ya - xa + xb)
                End If
            Else
                Try
                    Timer182.Interval = CInt(FrontPicTimng3.Text) * 1000
                Catch
                End Try

                Dim rx As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rx1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz1 As New System.Random(Guid.NewGuid().GetHashCode())

                Dim xx As Integer = rx.Next(0, 900)
                Dim xy As Integer = rx1.Next(0, 900)

                Dim yx As Integer = rx.Next(0, 900)
                Dim yy As Integer = rx1.Next(0, 900)

                Dim zx As Integer = rx.Next(0, 900)
                Dim zy As Integer = rx1.Next(0, 900)

                If FrontPicTimAct3.CheckState = CheckState.Checked And FrontSelect3.CheckState = CheckState.Checked Then
                    DjPicbox3.Size = New Size(xx + yx - zx, xy - yy + zy)
                    ' With zy=400, yy=50, xy=200, zx=100, yx=300 and xx=500, DjPicbox3 moves to
                    ' (250, 300).
                    DjPicbox3.Location = New Point(zy + yy - xy, zx - yx + xx)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget3.Location = New Point(zy + zx - yy, yx - xy + xx)
                End If

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles each tick of Timer183. It follows the same steps for picture box 4 and
    ''' Screener.Widget4, with its interval taken from FrontPicTimng4.
    ''' </summary>
    Public Sub Timer183_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer183.Tick
        Try

            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then

                Try
                    Timer183.Interval = CInt(FrontPicTimng4.Text) * 1000
                Catch
                End Try

                Dim rxa As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rxb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rya As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ryb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rza As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rzb As New System.Random(Guid.NewGuid().GetHashCode())


                Dim xa As Integer = rxa.Next(0, 750)
                Dim xb As Integer = rxb.Next(0, 750)

                Dim ya As Integer = rxa.Next(0, 750)
                Dim yb As Integer = rxb.Next(0, 750)

                Dim za As Integer = rxa.Next(0, 750)
                Dim zb As Integer = rxb.Next(0, 750)

                If FrontPicTimAct4.CheckState = CheckState.Checked And FrontSelect4.CheckState = CheckState.Checked Then
                    DjPicbox4.Size = New Size(xa + ya - za, xb - yb + zb)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget4.Location = New Point(zb + za - yb, ya - xa + xb)
                End If
            Else

                Try
                    Timer183.Interval = CInt(FrontPicTimng4.Text) * 1000
                Catch
                End Try

                Dim rx As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rx1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz1 As New System.Random(Guid.NewGuid().GetHashCode())

                Dim xx As Integer = rx.Next(0, 900)
                Dim xy As Integer = rx1.Next(0, 900)

                Dim yx As Integer = rx.Next(0, 900)
                Dim yy As Integer = rx1.Next(0, 900)

                Dim zx As Integer = rx.Next(0, 900)
                Dim zy As Integer = rx1.Next(0, 900)

                If FrontPicTimAct4.CheckState = CheckState.Checked And FrontSelect4.CheckState = CheckState.Checked Then
                    DjPicbox4.Size = New Size(xx + yx - zx, xy - yy + zy)
                    ' The location here uses zy instead of xx in the Y term. With zy=400, zx=100,
                    ' yy=50, yx=300 and xy=200, the point is (450, 500). Widget4 below would get
                    ' (450, 600) from the same draws.
                    DjPicbox4.Location = New Point(zy + zx - yy, yx - xy + zy)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget4.Location = New Point(zy + zx - yy, yx - xy + xx)
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Setting each individual box's CheckState raises that box's CheckedChanged event, but only
    ''' when the value actually changes. Boxes that are already in the target state are left as they
    ''' are.
    ''' </summary>
    Public Sub FrontPicTimActAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimActAll.CheckedChanged
        Try

            If FrontPicTimActAll.CheckState = CheckState.Checked Then

                FrontPicTimAct1.CheckState = CheckState.Checked
                FrontPicTimAct2.CheckState = CheckState.Checked
                FrontPicTimAct3.CheckState = CheckState.Checked
                FrontPicTimAct4.CheckState = CheckState.Checked


            Else
                ' Any state other than Checked reaches this branch, including Indeterminate.
                ' Forcing the "all" box to Unchecked from Indeterminate changes Checked from True
                ' to False and raises this handler once more. That second run changes nothing
                ' further.
                FrontPicTimActAll.CheckState = CheckState.Unchecked
                FrontPicTimAct1.CheckState = CheckState.Unchecked
                FrontPicTimAct2.CheckState = CheckState.Unchecked
                FrontPicTimAct3.CheckState = CheckState.Unchecked
                FrontPicTimAct4.CheckState = CheckState.Unchecked


            End If


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Applies the typed width and height to DjPicbox2 and stores them, but only while FrntPicZoom2
    ''' is checked. If that box is unchecked, the click does nothing.
    ''' </summary>
    Public Sub FrntPicSZSv2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv2.Click
        Try

            If FrntPicZoom2.CheckState = CheckState.Checked Then

                ' Both texts are parsed before the picture box is touched. Non-numeric text
                ' therefore jumps to the message box without making the box visible or saving
                ' anything.
                Dim zwd As Integer = CInt(FrontPicW2.Text)

                Dim zhd As Integer = CInt(FrontPicH2.Text)

                DjPicbox2.Visible = True

                DjPicbox2.Size = New Size(zwd, zhd)

                ' The raw text is stored, not the parsed number. With "12.5", CInt gives 12
                ' because it rounds halves to even, so the box gets a width of 12 while "12.5" is
                ' saved.
                My.Settings.FrontPicZa2 = FrontPicW2.Text
                My.Settings.FrontPicZb2 = FrontPicH2.Text

                ' The settings are written only after the new size has been applied without error.
                My.Settings.Save()


            End If
        Catch ex As Exception
            ' Any exception in this handler reaches this message box, whether it comes from
            ' parsing, from sizing or from saving the settings.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the save for picture 2, using the controls and settings numbered 3.
    ''' </summary>
    Public Sub FrntPicSZSv3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv3.Click
        Try

            If FrntPicZoom3.CheckState = CheckState.Checked Then

                Dim zwd As Integer = CInt(FrontPicW3.Text)

                Dim zhd As Integer = CInt(FrontPicH3.Text)

                DjPicbox3.Visible = True

                DjPicbox3.Size = New Size(zwd, zhd)

                My.Settings.FrontPicZa3 = FrontPicW3.Text
                My.Settings.FrontPicZb3 = FrontPicH3.Text

                My.Settings.Save()


            End If
        Catch ex As Exception
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Does the same as the save for picture 2, using the controls and settings numbered 4.
    ''' </summary>
    Public Sub FrntPicSZSv4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv4.Click
        Try

            If FrntPicZoom4.CheckState = CheckState.Checked Then

                Dim zwd As Integer = CInt(FrontPicW4.Text)

                Dim zhd As Integer = CInt(FrontPicH4.Text)

                DjPicbox4.Visible = True

                DjPicbox4.Size = New Size(zwd, zhd)

                My.Settings.FrontPicZa4 = FrontPicW4.Text
                My.Settings.FrontPicZb4 = FrontPicH4.Text

                My.Settings.Save()


            End If
        Catch ex As Exception
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the save for picture 2, using the controls and settings numbered 5.
    ''' </summary>
    Public Sub FrntPicSZSv5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv5.Click
        Try

            If FrntPicZoom5.CheckState = CheckState.Checked Then

                Dim zw As Integer = CInt(FrontPicW5.Text)

                Dim zh As Integer = CInt(FrontPicH5.Text)

                DjPicbox5.Visible = True

                DjPicbox5.Size = New Size(zw, zh)

                My.Settings.FrontPicZa5 = FrontPicW5.Text
                My.Settings.FrontPicZb5 = FrontPicH5.Text

                My.Settings.Save()


            End If
        Catch ex As Exception
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the save for picture 2, using the controls and settings numbered 6.
    ''' </summary>
    Public Sub FrntPicSZSv6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv6.Click
        Try

            If FrntPicZoom6.CheckState = CheckState.Checked Then

                Dim zwd As Integer = CInt(FrontPicW6.Text)

                Dim zhd As Integer = CInt(FrontPicH6.Text)

                DjPicbox6.Visible = True

                DjPicbox6.Size = New Size(zwd, zhd)

                My.Settings.FrontPicZa6 = FrontPicW6.Text
                My.Settings.FrontPicZb6 = FrontPicH6.Text

                My.Settings.Save()


            End If
        Catch ex As Exception
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the save for picture 2, using the controls and settings numbered 7.
    ''' </summary>
    Public Sub FrntPicSZSv7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv7.Click
        Try

            If FrntPicZoom7.CheckState = CheckState.Checked Then

                Dim zwd As Integer = CInt(FrontPicW7.Text)

                Dim zhd As Integer = CInt(FrontPicH7.Text)

                DjPicbox7.Visible = True

                DjPicbox7.Size = New Size(zwd, zhd)

                My.Settings.FrontPicZa7 = FrontPicW7.Text
                My.Settings.FrontPicZb7 = FrontPicH7.Text

                My.Settings.Save()


            End If
        Catch ex As Exception
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the save for picture 2, using the controls and settings numbered 8.
    ''' </summary>
    Public Sub FrntPicSZSv8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrntPicSZSv8.Click
        Try

            If FrntPicZoom8.CheckState = CheckState.Checked Then

                Dim zwd As Integer = CInt(FrontPicW8.Text)

                Dim zhd As Integer = CInt(FrontPicH8.Text)

                DjPicbox8.Visible = True

                DjPicbox8.Size = New Size(zwd, zhd)

                My.Settings.FrontPicZa8 = FrontPicW8.Text
                My.Settings.FrontPicZb8 = FrontPicH8.Text

                My.Settings.Save()


            End If
        Catch ex As Exception
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Makes two separate decisions on every change of FrontPicTimAct5. Timer184 follows this box's
    ''' state, and Timer327 follows ExternPicSelect5.
    ''' </summary>
    Public Sub FrontPicTimAct5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct5.CheckedChanged
        Try

            If FrontPicTimAct5.CheckState = Windows.Forms.CheckState.Checked Then

                Timer184.Start()
            Else
                Timer184.Stop()

            End If


            ' This check runs whether FrontPicTimAct5 was just checked or just unchecked.
            ' Unchecking it still starts Timer327 if ExternPicSelect5 is checked.
            If ExternPicSelect5.CheckState = CheckState.Checked Then

                Timer327.Start()
            Else
                Timer327.Stop()

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same two toggles for set 6: Timer185 from FrontPicTimAct6 and Timer328 from
    ''' ExternPicSelect6.
    ''' </summary>
    Public Sub FrontPicTimAct6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct6.CheckedChanged
        Try

            If FrontPicTimAct6.CheckState = Windows.Forms.CheckState.Checked Then

                Timer185.Start()
            Else
                Timer185.Stop()

            End If


            If ExternPicSelect6.CheckState = CheckState.Checked Then

                Timer328.Start()
            Else
                Timer328.Stop()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same two toggles for set 7: Timer186 from FrontPicTimAct7 and Timer329 from
    ''' ExternPicSelect7.
    ''' </summary>
    Public Sub FrontPicTimAct7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct7.CheckedChanged
        Try
            If FrontPicTimAct7.CheckState = Windows.Forms.CheckState.Checked Then

                Timer186.Start()
            Else
                Timer186.Stop()

            End If


            If ExternPicSelect7.CheckState = CheckState.Checked Then

                Timer329.Start()
            Else
                Timer329.Stop()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same two toggles for set 8: Timer187 from FrontPicTimAct8 and Timer330 from
    ''' ExternPicSelect8.
    ''' </summary>
    Public Sub FrontPicTimAct8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimAct8.CheckedChanged
        Try
            If FrontPicTimAct8.CheckState = Windows.Forms.CheckState.Checked Then

                Timer187.Start()
            Else
                Timer187.Stop()

            End If


            If ExternPicSelect8.CheckState = CheckState.Checked Then

                Timer330.Start()
            Else
                Timer330.Stop()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each box it changes raises that box's CheckedChanged handler. Checking this box therefore
    ''' starts Timer184 through Timer187, and also sets Timer327 through Timer330 from their
    ''' ExternPicSelect boxes.
    ''' </summary>
    Public Sub FrontPicTimActAll2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontPicTimActAll2.CheckedChanged
        Try

            If FrontPicTimActAll2.CheckState = CheckState.Checked Then

                FrontPicTimAct5.CheckState = CheckState.Checked
                FrontPicTimAct6.CheckState = CheckState.Checked
                FrontPicTimAct7.CheckState = CheckState.Checked
                FrontPicTimAct8.CheckState = CheckState.Checked


            Else
                FrontPicTimActAll2.CheckState = CheckState.Unchecked
                FrontPicTimAct5.CheckState = CheckState.Unchecked
                FrontPicTimAct6.CheckState = CheckState.Unchecked
                FrontPicTimAct7.CheckState = CheckState.Unchecked
                FrontPicTimAct8.CheckState = CheckState.Unchecked


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles each tick of Timer184 for picture box 5 and Screener.Widget5, with its interval
    ''' taken from FrontPicTimng5.
    ''' </summary>
    Public Sub Timer184_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer184.Tick
        Try
            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then

                Try
                    Timer184.Interval = CInt(FrontPicTimng5.Text) * 1000
                Catch
                End Try

                Dim rxa As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rxb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rya As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ryb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rza As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rzb As New System.Random(Guid.NewGuid().GetHashCode())


                Dim xa As Integer = rxa.Next(0, 750)
                Dim xb As Integer = rxb.Next(0, 750)

                Dim ya As Integer = rxa.Next(0, 750)
                Dim yb As Integer = rxb.Next(0, 750)

                Dim za As Integer = rxa.Next(0, 750)
                Dim zb As Integer = rxb.Next(0, 750)

                If FrontPicTimAct5.CheckState = CheckState.Checked And FrontSelect5.CheckState = CheckState.Checked Then
                    ' The size uses the same expression as the widget location below. The box's
                    ' width and height therefore equal Widget5's X and Y on this tick, for example
                    ' 100+50-400 = -250 and 200-100+300 = 400.
                    DjPicbox5.Size = New Size(zb + za - yb, ya - xa + xb)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget5.Location = New Point(zb + za - yb, ya - xa + xb)
                End If
            Else
                Try
                    Timer184.Interval = CInt(FrontPicTimng5.Text) * 1000
                Catch
                End Try

                Dim rx As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rx1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz1 As New System.Random(Guid.NewGuid().GetHashCode())

                Dim xx As Integer = rx.Next(0, 900)
                Dim xy As Integer = rx1.Next(0, 900)

                Dim yx As Integer = rx.Next(0, 900)
                Dim yy As Integer = rx1.Next(0, 900)

                Dim zx As Integer = rx.Next(0, 900)
                Dim zy As Integer = rx1.Next(0, 900)

                If FrontPicTimAct5.CheckState = CheckState.Checked And FrontSelect5.CheckState = CheckState.Checked Then

                    ' With zy=400, zx=100, yy=50, yx=300, xy=200 and xx=500, the size is (450,
                    ' 600), the same numbers Widget5 gets below.
                    DjPicbox5.Size = New Size(zy + zx - yy, yx - xy + xx)



                    ' With the same draws, the location is (500+300-100, 400-50+200) = (700, 550).
                    DjPicbox5.Location = New Point(xx + yx - zx, zy - yy + xy)
                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget5.Location = New Point(zy + zx - yy, yx - xy + xx)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles each tick of Timer185 for picture box 6 and Screener.Widget6, with its interval
    ''' taken from FrontPicTimng6.
    ''' </summary>
    Public Sub Timer185_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer185.Tick
        Try
            If Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Minimized Then

                Try
                    Timer185.Interval = CInt(FrontPicTimng6.Text) * 1000
                Catch
                End Try

                Dim rxa As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rxb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rya As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ryb As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rza As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rzb As New System.Random(Guid.NewGuid().GetHashCode())


                Dim xa As Integer = rxa.Next(0, 750)
                Dim xb As Integer = rxb.Next(0, 750)

                Dim ya As Integer = rxa.Next(0, 750)
                Dim yb As Integer = rxb.Next(0, 750)

                Dim za As Integer = rxa.Next(0, 750)
                Dim zb As Integer = rxb.Next(0, 750)

                If FrontPicTimAct6.CheckState = CheckState.Checked And FrontSelect6.CheckState = CheckState.Checked Then

                    ' For example, ya=200, yb=400 and za=50 give a width of 550. zb=100, xa=100
                    ' and xb=300 give a height of 300.
                    DjPicbox6.Size = New Size(ya + yb - za, zb - xa + xb)



                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget6.Location = New Point(zb + za - yb, ya - xa + xb)
                End If
            Else
                Try
                    Timer185.Interval = CInt(FrontPicTimng6.Text) * 1000
                Catch
                End Try

                Dim rx As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rx1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry As New System.Random(Guid.NewGuid().GetHashCode())
                Dim ry1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz As New System.Random(Guid.NewGuid().GetHashCode())
                Dim rz1 As New System.Random(Guid.NewGuid().GetHashCode())

                Dim xx As Integer = rx.Next(0, 900)
                Dim xy As Integer = rx1.Next(0, 900)

                Dim yx As Integer = rx.Next(0, 900)
                Dim yy As Integer = rx1.Next(0, 900)

                Dim zx As Integer = rx.Next(0, 900)
                Dim zy As Integer = rx1.Next(0, 900)

                If FrontPicTimAct6.CheckState = CheckState.Checked And FrontSelect6.CheckState = CheckState.Checked Then

                    ' The size and the location below use the same two expressions, so the width
                    ' always equals the X coordinate and the height the Y coordinate. For example,
                    ' yx=300, yy=50 and zx=100 give 250 for both.
                    DjPicbox6.Size = New Size(yx + yy - zx, zy - xx + xy)

                    DjPicbox6.Location = New Point(yy + yx - zx, zy - xx + xy)


                End If

                If WidgActivation.CheckState = CheckState.Checked Then
                    Screener.Widget6.Location = New Point(zy + zx - yy, yx - xy + xx)
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class

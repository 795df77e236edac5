Option Compare Text

''' <summary>
''' Always-on-top command pop-up. Timer3 drives the self-close countdown shown in Text1. Timer4 also
''' writes to the same timercount, so only one of them should run at a time or the count drops twice
''' per second.
''' </summary>
Public Class CreatePic25

    Public mPrevPos As Point = New Point()
    Dim _mouseDown As Boolean = False
    Private alx As Integer
    Private clx As Integer
    Private alxH As Integer
    Private clxh As Integer
    Private timercount As Integer = 15
    Private Sub CreatePic25_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The designer sets TransparencyKey to Black, so pure black pixels, such as the
            ' picture box background, are drawn see-through.
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            ' With no border, the form size equals the designer's client size of 426 by 56.
            Me.Size = New Size(426, 56)
            ' If an earlier line throws, the empty Catch skips this start and the pop-up will not
            ' close itself.
            Timer3.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles one tick, then disables itself, so each start of Timer2 opens at most one target.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Dim valor As Integer
            Dim numRandom As New Random(Guid.NewGuid().GetHashCode())
            ' A new Random is seeded from a Guid on every tick.
            valor = numRandom.Next(1, 31)
            If valor = 1 Then
                Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo1.jpg")
            ElseIf valor = 2 Then
                Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo2.jpg")
            ElseIf valor = 3 Then
                Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo4.jpg")
            ElseIf valor = 4 Then
                Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo3.jpg")
            ElseIf valor = 5 Then
                Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo9.jpg")
            ElseIf valor = 6 Then
                Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo1.jpg")
            ElseIf valor = 7 Then
                ' An empty Text1 on the other form falls back to a fixed picture. Otherwise its
                ' text is passed to the shell as is, so it may be a link, a file or a program.
                If CreateText6.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo6.jpg")
                Else
                    Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf valor = 8 Then
                If CreateText7.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo7.jpg")
                Else
                    Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf valor = 9 Then
                If CreateText5.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo5.jpg")
                Else
                    Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf valor = 10 Then
                If CreateText1.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo10.jpg")
                Else
                    Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf valor = 11 Then
                If CreateText4.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo4.jpg")
                Else
                    Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf valor = 12 Then
                If CreateText3.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo3.jpg")
                Else
                    Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf valor = 13 Then
                If CreateText5.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo5.jpg")
                Else
                    Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf valor = 14 Then
                If CreateText2.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo2.jpg")
                Else
                    Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf valor = 15 Then
                If CreateText1.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo1.jpg")
                Else
                    Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf valor = 16 Then
                If CreateText7.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo7.jpg")
                Else
                    Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf valor = 17 Then
                If CreateText5.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo5.jpg")
                Else
                    Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf valor = 18 Then
                If CreateText1.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo1.jpg")
                Else
                    Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf valor = 19 Then
                If CreateText6.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo6.jpg")
                Else
                    Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf valor = 20 Then
                Diagnostics.Process.Start("http://www.promosite.example")
            ElseIf valor = 21 Then
                If CreateText5.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo5.jpg")
                Else
                    Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf valor = 22 Then
                If CreateText4.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo4.jpg")
                Else
                    Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf valor = 23 Then
                If CreateText3.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo3.jpg")
                Else
                    Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf valor = 24 Then
                If CreateText2.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo1.jpg")
                Else
                    Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf valor = 25 Then
                If CreateText4.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo4.jpg")
                Else
                    Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf valor = 26 Then
                If CreateText5.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo5.jpg")
                Else
                    Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf valor = 27 Then
                If CreateText6.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo6.jpg")
                Else
                    Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf valor = 28 Then
                If CreateText7.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo7.jpg")
                Else
                    Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf valor = 29 Then
                If CreateText1.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo1.jpg")
                Else
                    Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf valor = 30 Then
                If CreateText3.Text1.Text = "" Then
                    Diagnostics.Process.Start("https://files.example/Lornerix/PromoPics/Promo3.jpg")
                Else
                    Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            End If
        Catch Ex As Exception
            ' Any failure above, including a bad custom entry, opens the site page instead.
            Diagnostics.Process.Start("http://www.promosite.example")
        End Try
        Timer2.Enabled = False
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' The value is shown before it is decremented. Starting from 15, ticks at 1 to 15
            ' seconds show 15 down to 1, and the tick at 16 seconds shows 0 and closes the form.
            Text1.Text = timercount.ToString
            If timercount = 0 Then
                Timer3.Enabled = False
                ' Restores the starting count so a later run counts from 15 again.
                timercount = 15
                Me.Close()
            Else
                timercount -= 1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Try
            Text1.Text = timercount.ToString
            If timercount = 0 Then
                Timer4.Enabled = False
                ' Hands over to Timer3 with a count of 10, so Timer3 then shows 10 down to 0
                ' before closing.
                Timer3.Enabled = True
                timercount = 10
            Else
                timercount -= 1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseClick
        Try
            ' Fades from 0.9 to 0.1 opacity in nine steps. Sleep blocks the message loop, so
            ' Refresh forces each step to paint, and the UI freezes for about 0.9 seconds.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            ' Opacity is a 0 to 1 fraction, and values above 1 are treated as full opacity.
            Me.Opacity = 100
            Diagnostics.Process.Start("https://files.example/Lornerix/WorkingCommands/WorkCommandsFor7and8.txt")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Try
            ' On empty input the pop-up stays open and the countdown keeps running.
            If CommandTxt.Text = "" Then
                MsgBox("Enter Command" & Chr(13) & "Entrar Comando", vbInformation, "Pelnelia")

            Else

                ' Shell execution resolves bare names such as calc or notepad through the system
                ' search path, and it also opens links and files.
                Process.Start(CommandTxt.Text)
                ' The timer is stopped before Close so a pending tick does not act on a closing
                ' form.
                Timer3.Stop()
                Me.Close()
            End If

        Catch Ex As Exception
            ' An unknown command raises an exception here. The pop-up still closes after the
            ' message, so the user must reopen it to try again.
            MsgBox("Not valid, Please try another command", vbExclamation)
            Timer3.Stop()
            Me.Close()
        End Try
    End Sub

    Private Sub CommandTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CommandTxt.KeyPress
        Try
            ' Only Enter triggers a run, by the same rules as the GO button. Other keys pass
            ' through to the text box unchanged.
            If Asc(e.KeyChar) = 13 Then 'precionando enter

                Try
                    If CommandTxt.Text = "" Then
                        MsgBox("Enter Command" & Chr(13) & "Entrar Comando", vbInformation, "Pelnelia")

                    Else

                        Process.Start(CommandTxt.Text)
                        Timer3.Stop()
                        Me.Close()
                    End If

                Catch Ex As Exception
                    MsgBox("Not valid, Please try another command", vbExclamation)
                    Timer3.Stop()
                    Me.Close()
                End Try


            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

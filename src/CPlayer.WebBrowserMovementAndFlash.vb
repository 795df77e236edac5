' Handlers on the CPlayer form drive eight numbered player slots, a Screener window, a Flash file
' list and a set of action-code text boxes. WebMovActvChk starts or stops each slot's timer
' (Timer293 to Timer300), based on that slot's ViewReprod and WebNavSel boxes. Checking a
' WebNavSel box fills an empty interval box with a default, so the matching tick normally finds a
' number to read. Each tick re-reads its interval text as whole seconds, so an edit takes effect
' from the following tick. Timer301 and Timer302 move Screener's text and picture to random
' points. The Flash list takes paths from a file dialog or from drag and drop, and FlsQty shows
' the item count that gates Timer303.
Option Compare Text
Option Explicit On
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Collections.Generic
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class CPlayer
    ''' <summary>
    ''' Master switch for the eight slot timers, where slot N pairs ViewReprodN and WebNavSelN with
    ''' timer 292+N. When the box is checked, the state of the two boxes decides each timer; any
    ''' other state stops all eight.
    ''' </summary>
    Public Sub WebMovActvChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebMovActvChk.CheckedChanged
        Try
            If WebMovActvChk.CheckState = CheckState.Checked Then
                ' Only slots whose ViewReprod box is checked are touched here. A slot whose
                ' ViewReprod box is clear keeps its timer running or stopped as before.
                If ViewReprod1.CheckState = CheckState.Checked Then
                    If WebNavSel1.CheckState = CheckState.Checked Then
                        Timer293.Start()
                    Else
                        Timer293.Stop()
                    End If
                End If

                If ViewReprod2.CheckState = CheckState.Checked Then
                    If WebNavSel2.CheckState = CheckState.Checked Then
                        Timer294.Start()
                    Else
                        Timer294.Stop()
                    End If
                End If

                If ViewReprod3.CheckState = CheckState.Checked Then
                    If WebNavSel3.CheckState = CheckState.Checked Then
                        Timer295.Start()
                    Else
                        Timer295.Stop()
                    End If
                End If

                If ViewReprod4.CheckState = CheckState.Checked Then
                    If WebNavSel4.CheckState = CheckState.Checked Then
                        Timer296.Start()
                    Else
                        Timer296.Stop()
                    End If
                End If

                If ViewReprod5.CheckState = CheckState.Checked Then
                    If WebNavSel5.CheckState = CheckState.Checked Then
                        Timer297.Start()
                    Else
                        Timer297.Stop()
                    End If
                End If

                If ViewReprod6.CheckState = CheckState.Checked Then
                    If WebNavSel6.CheckState = CheckState.Checked Then
                        Timer298.Start()
                    Else
                        Timer298.Stop()
                    End If
                End If

                If ViewReprod7.CheckState = CheckState.Checked Then
                    If WebNavSel7.CheckState = CheckState.Checked Then
                        Timer299.Start()
                    Else
                        Timer299.Stop()
                    End If
                End If

                If ViewReprod8.CheckState = CheckState.Checked Then
                    If WebNavSel8.CheckState = CheckState.Checked Then
                        Timer300.Start()
                    Else
                        Timer300.Stop()
                    End If
                End If
            Else
                ' Reached for Unchecked and for Indeterminate. Forcing Unchecked turns
                ' Indeterminate into a plain Unchecked. Because Checked then changes from True to
                ' False, this handler runs once more, lands here again and finds nothing left to
                ' change.
                WebMovActvChk.CheckState = CheckState.Unchecked
                ' All eight stop whatever their ViewReprod or WebNavSel state, so no slot keeps
                ' ticking once the master is off.
                Timer293.Stop()
                Timer294.Stop()
                Timer295.Stop()
                Timer296.Stop()
                Timer297.Stop()
                Timer298.Stop()
                Timer299.Stop()
                Timer300.Stop()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Prepares slot 1 when its box is checked, and does nothing when it is cleared. Filling the
    ''' interval is what lets Timer293_Tick's CInt succeed on its first run after the master box
    ''' starts it.
    ''' </summary>
    Public Sub WebNavSel1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel1.CheckedChanged
        Try
            If WebNavSel1.CheckState = CheckState.Checked Then
                ' A default goes in only when the box is empty; a value the user typed is kept.
                ' The eight slots default to 5, 6, 7, 8, 9, 10, 7 and 8 seconds in turn.
                If WebNavTimSel1.Text = "" Then
                    WebNavTimSel1.Text = "5"
                End If
                cmplayer1.Visible = True
                ' The player shows at a fixed 217 by 197 size in place of the chords list,
                ' whatever size it had before.
                cmplayer1.Size = New Size(217, 197)
                ChordsDJList1.Visible = False
                Exit Sub
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 2 counterpart of the slot 1 handler, with a 6 second default.
    ''' </summary>
    Public Sub WebNavSel2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel2.CheckedChanged
        Try
            If WebNavSel2.CheckState = CheckState.Checked Then
                If WebNavTimSel2.Text = "" Then
                    WebNavTimSel2.Text = "6"
                End If
                cmplayer2.Visible = True
                cmplayer2.Size = New Size(217, 197)
                ChordsDJList2.Visible = False
                Exit Sub
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 3 counterpart of the slot 1 handler, with a 7 second default.
    ''' </summary>
    Public Sub WebNavSel3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel3.CheckedChanged
        Try
            If WebNavSel3.CheckState = CheckState.Checked Then
                If WebNavTimSel3.Text = "" Then
                    WebNavTimSel3.Text = "7 "
                End If
                cmplayer3.Visible = True
                cmplayer3.Size = New Size(217, 197)
                ChordsDJList3.Visible = False
                Exit Sub
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 4 counterpart of the slot 1 handler, with an 8 second default.
    ''' </summary>
    Public Sub WebNavSel4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel4.CheckedChanged
        Try
            If WebNavSel4.CheckState = CheckState.Checked Then
                If WebNavTimSel4.Text = "" Then
                    WebNavTimSel4.Text = "8"
                End If
                cmplayer4.Visible = True
                cmplayer4.Size = New Size(217, 197)
                ChordsDJList4.Visible = False
                Exit Sub
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 5 counterpart of the slot 1 handler, with a 9 second default.
    ''' </summary>
    Public Sub WebNavSel5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel5.CheckedChanged
        Try
            If WebNavSel5.CheckState = CheckState.Checked Then
                If WebNavTimSel5.Text = "" Then
                    WebNavTimSel5.Text = "9"
                End If
                cmplayer5.Visible = True
                cmplayer5.Size = New Size(217, 197)
                ChordsDJList5.Visible = False
                Exit Sub
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 6 counterpart of the slot 1 handler, with a 10 second default.
    ''' </summary>
    Public Sub WebNavSel6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel6.CheckedChanged
        Try
            If WebNavSel6.CheckState = CheckState.Checked Then
                If WebNavTimSel6.Text = "" Then
                    WebNavTimSel6.Text = "10"
                End If
                cmplayer6.Visible = True
                cmplayer6.Size = New Size(217, 197)
                ChordsDJList6.Visible = False
                Exit Sub
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 7 counterpart of the slot 1 handler, with a 7 second default.
    ''' </summary>
    Public Sub WebNavSel7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel7.CheckedChanged
        Try
            If WebNavSel7.CheckState = CheckState.Checked Then
                If WebNavTimSel7.Text = "" Then
                    WebNavTimSel7.Text = "7"
                End If
                cmplayer7.Visible = True
                cmplayer7.Size = New Size(217, 197)
                ChordsDJList7.Visible = False
                Exit Sub
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 8 counterpart of the slot 1 handler, with an 8 second default.
    ''' </summary>
    Public Sub WebNavSel8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavSel8.CheckedChanged
        Try
            If WebNavSel8.CheckState = CheckState.Checked Then
                If WebNavTimSel8.Text = "" Then
                    WebNavTimSel8.Text = "8"
                End If
                cmplayer8.Visible = True
                cmplayer8.Size = New Size(217, 197)
                ChordsDJList8.Visible = False
                Exit Sub
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 1 tick. When WebNavSel1 is clear, the tick does nothing but the timer keeps running, so
    ''' checking the box again resumes work without a restart.
    ''' </summary>
    Public Sub Timer293_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer293.Tick
        Try
            If WebNavSel1.CheckState = CheckState.Checked Then
                ' The interval box holds seconds, so "5" gives 5000 ms. Text that CInt cannot read
                ' throws, and the outer Catch ends the tick with the interval unchanged.
                Timer293.Interval = CInt(WebNavTimSel1.Text) * 1000

                Dim DJI1X1 As Integer
                Dim DJI1Y1 As Integer
                Dim DJI1X2 As Integer
                Dim DJI1Y2 As Integer
                Dim DJI1X3 As Integer
                Dim DJI1Y3 As Integer
                ' Each generator is seeded from a fresh GUID's hash instead of the clock.
                ' Instances built within the same clock tick would otherwise share a seed and
                ' return the same numbers.
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                ' Next(0, 900) returns 0 to 899, with the upper bound excluded. X values come from
                ' R1 and Y values from R2, each drawn three times in turn.
                DJI1X1 = R1.Next(0, 900)
                DJI1Y1 = R2.Next(0, 900)
                DJI1X2 = R1.Next(0, 900)
                DJI1Y2 = R2.Next(0, 900)
                DJI1X3 = R1.Next(0, 900)
                DJI1Y3 = R2.Next(0, 900)
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 2 counterpart of Timer293_Tick, read from WebNavSel2 and WebNavTimSel2.
    ''' </summary>
    Public Sub Timer294_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer294.Tick
        Try
            If WebNavSel2.CheckState = CheckState.Checked Then
                Timer294.Interval = CInt(WebNavTimSel2.Text) * 1000

                Dim DJI2X1 As Integer
                Dim DJI2Y1 As Integer
                Dim DJI2X2 As Integer
                Dim DJI2Y2 As Integer
                Dim DJI2X3 As Integer
                Dim DJI2Y3 As Integer
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                DJI2X1 = R1.Next(0, 900)
                DJI2Y1 = R2.Next(0, 900)
                DJI2X2 = R1.Next(0, 900)
                DJI2Y2 = R2.Next(0, 900)
                DJI2X3 = R1.Next(0, 900)
                DJI2Y3 = R2.Next(0, 900)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 3 counterpart of Timer293_Tick, read from WebNavSel3 and WebNavTimSel3.
    ''' </summary>
    Public Sub Timer295_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer295.Tick
        Try
            If WebNavSel3.CheckState = CheckState.Checked Then
                Timer295.Interval = CInt(WebNavTimSel3.Text) * 1000

                Dim DJI3X1 As Integer
                Dim DJI3Y1 As Integer
                Dim DJI3X2 As Integer
                Dim DJI3Y2 As Integer
                Dim DJI3X3 As Integer
                Dim DJI3Y3 As Integer
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                DJI3X1 = R1.Next(0, 900)
                DJI3Y1 = R2.Next(0, 900)
                DJI3X2 = R1.Next(0, 900)
                DJI3Y2 = R2.Next(0, 900)
                DJI3X3 = R1.Next(0, 900)
                DJI3Y3 = R2.Next(0, 900)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 4 counterpart of Timer293_Tick, read from WebNavSel4 and WebNavTimSel4.
    ''' </summary>
    Public Sub Timer296_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer296.Tick
        Try
            If WebNavSel4.CheckState = CheckState.Checked Then
                Timer296.Interval = CInt(WebNavTimSel4.Text) * 1000

                Dim DJI4X1 As Integer
                Dim DJI4Y1 As Integer
                Dim DJI4X2 As Integer
                Dim DJI4Y2 As Integer
                Dim DJI4X3 As Integer
                Dim DJI4Y3 As Integer
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                DJI4X1 = R1.Next(0, 900)
                DJI4Y1 = R2.Next(0, 900)
                DJI4X2 = R1.Next(0, 900)
                DJI4Y2 = R2.Next(0, 900)
                DJI4X3 = R1.Next(0, 900)
                DJI4Y3 = R2.Next(0, 900)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5 counterpart of Timer293_Tick, read from WebNavSel5 and WebNavTimSel5.
    ''' </summary>
    Public Sub Timer297_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer297.Tick
        Try
            If WebNavSel5.CheckState = CheckState.Checked Then
                Timer297.Interval = CInt(WebNavTimSel5.Text) * 1000

                Dim DJI5X1 As Integer
                Dim DJI5Y1 As Integer
                Dim DJI5X2 As Integer
                Dim DJI5Y2 As Integer
                Dim DJI5X3 As Integer
                Dim DJI5Y3 As Integer
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                DJI5X1 = R1.Next(0, 900)
                DJI5Y1 = R2.Next(0, 900)
                DJI5X2 = R1.Next(0, 900)
                DJI5Y2 = R2.Next(0, 900)
                DJI5X3 = R1.Next(0, 900)
                DJI5Y3 = R2.Next(0, 900)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 6 counterpart of Timer293_Tick, read from WebNavSel6 and WebNavTimSel6.
    ''' </summary>
    Public Sub Timer298_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer298.Tick
        Try
            If WebNavSel6.CheckState = CheckState.Checked Then
                Timer298.Interval = CInt(WebNavTimSel6.Text) * 1000

                Dim DJI6X1 As Integer
                Dim DJI6Y1 As Integer
                Dim DJI6X2 As Integer
                Dim DJI6Y2 As Integer
                Dim DJI6X3 As Integer
                Dim DJI6Y3 As Integer
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                DJI6X1 = R1.Next(0, 900)
                DJI6Y1 = R2.Next(0, 900)
                DJI6X2 = R1.Next(0, 900)
                DJI6Y2 = R2.Next(0, 900)
                DJI6X3 = R1.Next(0, 900)
                DJI6Y3 = R2.Next(0, 900)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 7 counterpart of Timer293_Tick, read from WebNavSel7 and WebNavTimSel7.
    ''' </summary>
    Public Sub Timer299_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer299.Tick
        Try
            If WebNavSel7.CheckState = CheckState.Checked Then
                Timer299.Interval = CInt(WebNavTimSel7.Text) * 1000

                Dim DJI7X1 As Integer
                Dim DJI7Y1 As Integer
                Dim DJI7X2 As Integer
                Dim DJI7Y2 As Integer
                Dim DJI7X3 As Integer
                Dim DJI7Y3 As Integer
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                DJI7X1 = R1.Next(0, 900)
                DJI7Y1 = R2.Next(0, 900)
                DJI7X2 = R1.Next(0, 900)
                DJI7Y2 = R2.Next(0, 900)
                DJI7X3 = R1.Next(0, 900)
                DJI7Y3 = R2.Next(0, 900)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 8 counterpart of Timer293_Tick, read from WebNavSel8 and WebNavTimSel8.
    ''' </summary>
    Public Sub Timer300_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer300.Tick
        Try
            If WebNavSel8.CheckState = CheckState.Checked Then
                Timer300.Interval = CInt(WebNavTimSel8.Text) * 1000

                Dim DJI8X1 As Integer
                Dim DJI8Y1 As Integer
                Dim DJI8X2 As Integer
                Dim DJI8Y2 As Integer
                Dim DJI8X3 As Integer
                Dim DJI8Y3 As Integer
                Dim R1 As New Random(Guid.NewGuid().GetHashCode())
                Dim R2 As New Random(Guid.NewGuid().GetHashCode())
                Dim R3 As New Random(Guid.NewGuid().GetHashCode())
                Dim R4 As New Random(Guid.NewGuid().GetHashCode())
                Dim R5 As New Random(Guid.NewGuid().GetHashCode())
                Dim R7 As New Random(Guid.NewGuid().GetHashCode())
                DJI8X1 = R1.Next(0, 900)
                DJI8Y1 = R2.Next(0, 900)
                DJI8X2 = R1.Next(0, 900)
                DJI8Y2 = R2.Next(0, 900)
                DJI8X3 = R1.Next(0, 900)
                DJI8Y3 = R2.Next(0, 900)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens the options panel at a fixed 868 by 605 size and makes it, CompterDoPanel and the
    ''' reminder, SMTP help and e-mail groups visible. Nothing in this handler hides them again.
    ''' </summary>
    Public Sub FdeActBton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FdeActBton.Click
        Try
            OptionsFillOptionsPanel.Size = New Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each tick copies ExternalTextPopOut's text into Screener and moves both the label and the
    ''' Screener window to new random points.
    ''' </summary>
    Public Sub Timer301_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer301.Tick
        Try
            ' The same seconds rule as the slot timers applies, so "3" gives 3000 ms. Text that
            ' CInt cannot read leaves the interval as it was, and the text and Screener still move.
            Try
                Timer301.Interval = CInt(ExtTextTiming.Text) * 1000
            Catch
            End Try
            Dim TZAY2X As Integer
            Dim TZAY2Y As Integer
            Dim TZAMX1 As Integer
            Dim TZAMY1 As Integer
            Dim TZAMX2 As Integer
            Dim TZAMY2 As Integer
            ' GUID-hash seeds keep generators created in the same tick from repeating one another.
            ' All six values are drawn from RNX1 and RNY1 alone.
            Dim RNX1 As New Random(Guid.NewGuid().GetHashCode())
            Dim RNY1 As New Random(Guid.NewGuid().GetHashCode())
            Dim RNX2 As New Random(Guid.NewGuid().GetHashCode())
            Dim RNY2 As New Random(Guid.NewGuid().GetHashCode())
            Dim RNX3 As New Random(Guid.NewGuid().GetHashCode())
            Dim RNY3 As New Random(Guid.NewGuid().GetHashCode())
            ' The first pair falls in 0 to 511 and the other four values in 0 to 1023, which sets
            ' the ranges of the positions below.
            TZAY2X = RNX1.Next(0, 512)
            TZAY2Y = RNY1.Next(0, 512)
            TZAMX1 = RNX1.Next(0, 1024)
            TZAMY1 = RNY1.Next(0, 1024)
            TZAMX2 = RNX1.Next(0, 1024)
            TZAMY2 = RNY1.Next(0, 1024)

            ' The text is copied again on every tick, so an edit in ExternalTextPopOut appears on
            ' the next move.
            Screener.scrnMovText.Text = ExternalTextPopOut.Text
            ' The label offset can be negative, ranging over -511 to 511 across and -1023 to 1023
            ' down. For example, TZAY2X=100, TZAY2Y=300, TZAMX1=400 and TZAMY1=200 give (200,
            ' -200).
            Screener.scrnMovText.Location = New Point(TZAY2Y - TZAY2X, TZAMY1 - TZAMX1)
            ' The window X ranges over -1023 to 2046 and the Y over -511 to 1534. Continuing the
            ' example with TZAMX2=50 and TZAMY2=600, Screener goes to (600+50-200, 400-300+100) =
            ' (450, 200).
            Screener.Location = New Point(TZAMY2 + TZAMX2 - TZAMY1, TZAMX1 - TZAY2Y + TZAY2X)
            ' Refresh repaints the label at once instead of waiting for the next paint message.
            Screener.scrnMovText.Refresh()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Picture counterpart of Timer301_Tick. It moves only ScrnMovPicGadget inside Screener, not
    ''' the window itself.
    ''' </summary>
    Public Sub Timer302_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer302.Tick
        Try
            ' If CInt cannot read the text it throws here; the interval is then left as it was,
            ' and the picture still moves and ScreenPictureCall is still cleared.
            Try
                Timer302.Interval = CInt(ExtrnalPicTiming.Text) * 1000
            Catch
            End Try
            Dim GZAY2X As Integer
            Dim GZAY2Y As Integer
            Dim GZAMX1 As Integer
            Dim GZAMY1 As Integer
            Dim GZAMX2 As Integer
            Dim GZAMY2 As Integer
            Dim GNX1 As New Random(Guid.NewGuid().GetHashCode())
            Dim GNY1 As New Random(Guid.NewGuid().GetHashCode())
            Dim GNX2 As New Random(Guid.NewGuid().GetHashCode())
            Dim GNY2 As New Random(Guid.NewGuid().GetHashCode())
            Dim GNX3 As New Random(Guid.NewGuid().GetHashCode())
            Dim GNY3 As New Random(Guid.NewGuid().GetHashCode())
            ' All six values fall in 0 to 511 and come from GNX1 and GNY1.
            GZAY2X = GNX1.Next(0, 512)
            GZAY2Y = GNY1.Next(0, 512)
            GZAMX1 = GNX1.Next(0, 512)
            GZAMY1 = GNY1.Next(0, 512)
            GZAMX2 = GNX1.Next(0, 512)
            GZAMY2 = GNY1.Next(0, 512)

            ' Both coordinates range over -511 to 1022. For example, GZAY2X=100, GZAY2Y=300,
            ' GZAMX1=400, GZAMY1=200, GZAMX2=50 and GZAMY2=600 give (450, 200).
            Screener.ScrnMovPicGadget.Location = New Point(GZAMY2 + GZAMX2 - GZAMY1, GZAMX1 - GZAY2Y + GZAY2X)

            ' ScreenPictureCall is cleared after every move, so a check set elsewhere lasts at
            ' most until the next tick.
            If ScreenPictureCall.CheckState = CheckState.Checked Then
                ScreenPictureCall.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Adds the files picked in the dialog to the Flash list and updates the count label.
    ''' </summary>
    Public Sub swfAddbtn_Click(ByVal sender As System.Object,
                        ByVal e As System.EventArgs)
        Try
            ' Multiselect is set again on each click because the Reset on cancel puts it back to
            ' its default.
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ' Reset clears the dialog's chosen names and settings, so a cancelled pick leaves
                ' nothing behind for the next opening.
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            Dim i As String
            ' Paths are appended with no duplicate check, so picking the same file twice lists it
            ' twice and counts it twice.
            For Each i In OpenFileDialog1.FileNames
                FlashListBox.Items.Add(i)
            Next
            ' The string literals convert to Integer because strict typing is off. A selection
            ' already made is kept, and the first item is chosen only when nothing is selected.
            If FlashListBox.SelectedIndex = ("-1") Then
                FlashListBox.SelectedIndex = ("0")
            End If
            ' The Integer count converts to text, and flshActivteChk_CheckedChanged later compares
            ' that text.
            FlsQty.Text = FlashListBox.Items.Count
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Timer301 and Timer302, this tick has no inner Try around CInt. Interval text it
    ''' cannot read ends the whole tick in the outer Catch.
    ''' </summary>
    Public Sub Timer303_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer303.Tick
        Try
            Timer303.Interval = CInt(FlshTiming.Text) * 1000
            Dim FLAY2X As Integer
            Dim FLAY2Y As Integer
            Dim FLAMX1 As Integer
            Dim FLAMY1 As Integer
            Dim FLAMX2 As Integer
            Dim FLAMY2 As Integer
            Dim FNX1 As New Random(Guid.NewGuid().GetHashCode())
            Dim FNY1 As New Random(Guid.NewGuid().GetHashCode())
            Dim FNX2 As New Random(Guid.NewGuid().GetHashCode())
            Dim FNY2 As New Random(Guid.NewGuid().GetHashCode())
            Dim FNX3 As New Random(Guid.NewGuid().GetHashCode())
            Dim FNY3 As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound is excluded, so a working area 1920 wide gives 0 to 1919. Width is
            ' the bound for the Y draws as well as the X draws.
            FLAY2X = FNX1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
            FLAY2Y = FNY1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
            FLAMX1 = FNX1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
            FLAMY1 = FNY1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
            FLAMX2 = FNX1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
            FLAMY2 = FNY1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
            ' The values are drawn again only when flshMonActivteChk is checked and Screener is
            ' showing; otherwise the first draws stand.
            If flshMonActivteChk.CheckState = CheckState.Checked Then
                If Screener.Visible Then
                    FLAY2X = FNX1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
                    FLAY2Y = FNY1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
                    FLAMX1 = FNX1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
                    FLAMY1 = FNY1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
                    FLAMX2 = FNX1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
                    FLAMY2 = FNY1.Next(0, Screen.PrimaryScreen.WorkingArea.Width)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starts or stops Timer303, but only after checking that FlsQty shows a non-empty list.
    ''' </summary>
    Public Sub flshActivteChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' This is a text comparison under Option Compare Text, not a numeric one. An empty
            ' label or "0" passes the test and shows the message, while "3" or "12" sorts after
            ' "0" and goes on.
            If FlsQty.Text <= "0" Then
                MsgBox("Add Selections to The Flash List Box" + Chr(13) + "Añadir Selecciones al Listado de Flash", MsgBoxStyle.Information, "Pelnelia")
                Exit Sub
            End If
            If flshActivteChk.CheckState = CheckState.Checked Then
                ' An empty timing box becomes 5 seconds, so Timer303's first tick reads a number.
                If FlshTiming.Text = "" Then
                    FlshTiming.Text = "5"
                End If
                Timer303.Start()
            Else
                Timer303.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds every dropped file path to the Flash list, using the same selection and count steps as
    ''' swfAddbtn_Click.
    ''' </summary>
    Public Sub FlashListBox_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Try
            ' GetData with FileDrop returns the dropped paths as a string array, and True lets a
            ' compatible format be converted into it.
            Dim MultiFiles() As String =
            e.Data.GetData(DataFormats.FileDrop, True)
            Dim i As String
            For Each i In MultiFiles
                FlashListBox.Items.Add(i)
            Next
            If FlashListBox.SelectedIndex = ("-1") Then
                FlashListBox.SelectedIndex = ("0")
            End If
            FlsQty.Text = FlashListBox.Items.Count
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only file drops get an effect. Any other data keeps the default None, so Windows refuses the
    ''' drop and FlashListBox_DragDrop is not raised for it.
    ''' </summary>
    Public Sub FlashListBox_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    Public Sub FlashListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors ActionCode5 into TAtextOptInput5 on every keystroke and checks CodePlay1. CodePlay1
    ''' is checked first, before the copy.
    ''' </summary>
    Public Sub ActionCode5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode5.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            TAtextOptInput5.Text = ActionCode5.Text
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 2 mirror into TAtextOptInput2. It checks the same CodePlay1 box as the other ActionCode
    ''' handlers.
    ''' </summary>
    Public Sub ActionCode2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode2.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            TAtextOptInput2.Text = ActionCode2.Text
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 3 mirror into TAtextOptInput3, checking CodePlay1.
    ''' </summary>
    Public Sub ActionCode3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode3.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            TAtextOptInput3.Text = ActionCode3.Text
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 4 mirror into TAtextOptInput4, checking CodePlay1.
    ''' </summary>
    Public Sub ActionCode4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode4.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            TAtextOptInput4.Text = ActionCode4.Text
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 6 mirror into TAtextOptInput6, checking CodePlay1.
    ''' </summary>
    Public Sub ActionCode6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode6.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            TAtextOptInput6.Text = ActionCode6.Text
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 7 mirror into TAtextOptInput7, checking CodePlay1.
    ''' </summary>
    Public Sub ActionCode7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode7.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            TAtextOptInput7.Text = ActionCode7.Text
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 8 mirror into TAtextOptInput8, checking CodePlay1.
    ''' </summary>
    Public Sub ActionCode8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionCode8.TextChanged
        Try
            CodePlay1.CheckState = CheckState.Checked
            TAtextOptInput8.Text = ActionCode8.Text
        Catch ex As Exception
        End Try
    End Sub
End Class

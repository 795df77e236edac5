' Picks a random foreground color for the MovingText41 control on CreatePic1. A fresh Random draws
' a number from 1 to 50. That number is written as text into the rlab1 label on the Menu form,
' then read back and matched against the strings "1" through "50" to choose one of the named
' colors. The label therefore keeps the last roll after the call returns, where other code can
' read it. Text comparison mode governs those string matches, though digit strings compare the
' same under either mode.
Option Compare Text

Imports WMPLib
Imports System.ComponentModel.Design
Imports System.Data.OleDb
Imports Microsoft.Office
Imports AxWMPLib
Imports System.Windows.Forms

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

''' <summary>
''' Takes no parameters and returns nothing. Its whole effect is the new ForeColor plus the rlab1
''' text it leaves behind. Any exception raised inside is caught and dropped, so a failure ends the
''' call quietly and leaves the color as it was.
''' </summary>
Sub automcolortxt41()

        Try


            ' Seeding from the hash of a new Guid gives each call its own seed, so two calls made
            ' within the same clock tick do not draw the same number, as two time-seeded Random
            ' instances could.
            Dim rm As New Random(Guid.NewGuid().GetHashCode())

            ' Next with bounds 1 and 51 returns 1 to 50 inclusive, because the upper bound is
            ' exclusive. The integer becomes its plain decimal string, for example 7 becomes "7"
            ' with no leading zero, which is the form every branch below compares against.
            My.Forms.Menu.rlab1.Text = rm.Next(1, 51)

            ' Branches are tested in order and stop at the first match. Since the roll always lies
            ' in 1 to 50 and each string appears once, exactly one branch fires on each call.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText41.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText41.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText41.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText41.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText41.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText41.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText41.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText41.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText41.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText41.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText41.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText41.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText41.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText41.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText41.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText41.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText41.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText41.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText41.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText41.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText41.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText41.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText41.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText41.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                CreatePic1.MovingText41.ForeColor = Color.MidnightBlue

            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' Rolls 26 to 49 reuse earlier colors. Roll 26 repeats roll 1's Black, and a roll
                ' k from 27 to 49 gives the same color as roll 51 minus k. For example, 37 gives
                ' Orange just like 14, and 49 gives Lavender like 2.
                CreatePic1.MovingText41.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText41.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText41.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText41.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText41.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText41.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText41.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText41.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText41.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText41.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText41.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText41.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText41.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText41.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText41.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText41.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText41.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText41.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText41.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText41.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText41.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText41.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText41.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText41.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' Only roll 50 yields LightGoldenrodYellow, and MidnightBlue at roll 25 is the
                ' only other color reached by a single roll. Those two each come up with
                ' probability 1 in 50, while every other color, Black included, comes up 2 in 50.
                CreatePic1.MovingText41.ForeColor = Color.LightGoldenrodYellow

            End If
        Catch
        End Try
    End Sub

End Class

' Picks a random foreground color for CreatePic1's MovingText10 control each time automcolortxt10
' is called. A number from 1 to 50 is drawn and stored as text in the rlab1 label of the Menu
' form. An If/ElseIf chain then reads the number back from that label and maps it to a color. The
' roll therefore passes through shared form state, and rlab1 still shows the last roll after the
' method returns. Option Compare Text makes the string comparisons in the chain case-insensitive,
' which does not change the outcome for these digit strings.
Option Compare Text
Imports PELNELIA.My.Resources
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Array
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class PictureFrameSizer
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effects are writing rlab1.Text and setting
    ''' MovingText10.ForeColor. Any exception raised inside is discarded by the empty Catch, so a
    ''' failure before the color assignment leaves the previous color in place.
    ''' </summary>
    Public Sub automcolortxt10()
        Try
            ' Seeding from the hash of a fresh Guid gives each call a seed of its own, rather than
            ' one taken from the clock, even when calls come in quick succession.
            Dim autorandom As Random = New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so the roll is 1 through 50. The Integer is
            ' converted implicitly to its decimal string, for example 7 becomes "7", which is the
            ' form the branches below compare against.
            My.Forms.Menu.rlab1.Text = autorandom.Next(1, 51)
            ' Numbers 1 to 25 each select a different color. Numbers 26 to 49 reuse colors from 1
            ' to 24, so 24 colors each have a 2 in 50 chance. MidnightBlue (25) and
            ' LightGoldenrodYellow (50) appear only once, so each has a 1 in 50 chance.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText10.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText10.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText10.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText10.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText10.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText10.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText10.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText10.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText10.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText10.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText10.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText10.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText10.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText10.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText10.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText10.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText10.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText10.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText10.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText10.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText10.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText10.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText10.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText10.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                CreatePic1.MovingText10.ForeColor = Color.MidnightBlue

            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' 26 repeats the color of 1. From 27 to 49, roll n gives the same color as roll 51
                ' minus n. For example, 37 gives 51 - 37 = 14, which is Orange in both branches,
                ' and 49 gives 2, Lavender.
                CreatePic1.MovingText10.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText10.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText10.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText10.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText10.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText10.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText10.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText10.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText10.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText10.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText10.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText10.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText10.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText10.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText10.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText10.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText10.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText10.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText10.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText10.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText10.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText10.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText10.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText10.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' 50 is the highest value Next(1, 51) can return, and its color appears nowhere
                ' else in the chain. Every value from 1 to 50 has a branch, so no Else is needed
                ' for any roll to set a color.
                CreatePic1.MovingText10.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch

        End Try
    End Sub
End Class

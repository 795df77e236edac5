' Picks a random foreground color for the MovingText12 control on CreatePic1. It draws a number
' from 1 to 50, stores it as the text of rlab1 on the Menu form, and then maps that text to one of
' a fixed set of colors. The drawn number travels through the label rather than a local variable,
' so the label keeps the last draw after the method returns. Option Compare Text makes the string
' comparisons below case-insensitive, which has no effect on these digit-only strings.
Option Compare Text

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Media
Imports System.Convert
Imports System.Object

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form


#Region "Alterations"


    ''' <summary>
    ''' Takes no parameters and returns nothing. Each call replaces MovingText12's ForeColor. Any
    ''' exception raised while reading or writing the controls is caught and ignored, which leaves
    ''' the previous color in place.
    ''' </summary>
    Public Sub automcolortxt12()
        Try
            ' Seeding from a new GUID's hash gives each call its own seed, so calls made close
            ' together in time do not repeat the same draw the way a clock-based seed could.
            Dim rr As New System.Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 51) excludes its upper bound, so the value is 1 to 50. The Integer is
            ' converted implicitly to its decimal string, so 7 becomes "7", which is the form the
            ' branches below compare against.
            My.Forms.Menu.rlab1.Text = rr.Next(1, 51)
            ' Every value from 1 to 50 matches exactly one branch, so one color assignment always
            ' runs when the draw succeeds.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText12.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText12.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText12.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText12.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText12.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText12.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText12.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText12.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText12.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText12.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText12.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText12.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText12.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText12.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText12.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText12.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText12.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText12.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText12.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText12.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText12.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText12.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText12.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText12.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 is one of only two values whose color appears just once in the list; the
                ' other is 50.
                CreatePic1.MovingText12.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From 26 onward the list repeats. 26 gives Black again, like 1, and 27 through 49
                ' walk back through the colors of 24 down to 2: 27 is DimGray like 24, 28 is Olive
                ' like 23, and 49 is Lavender like 2. So Black and each color of 2 to 24 have a
                ' 2-in-50 chance, while MidnightBlue and LightGoldenrodYellow have 1 in 50.
                CreatePic1.MovingText12.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText12.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText12.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText12.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText12.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText12.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText12.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText12.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText12.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText12.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText12.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText12.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText12.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText12.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText12.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText12.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText12.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText12.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText12.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText12.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText12.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText12.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText12.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText12.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' 50, the top of the range, gets a color used nowhere else in the list.
                CreatePic1.MovingText12.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region


End Class

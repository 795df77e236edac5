' Sets a random foreground colour on the MovingText34 control of CreatePic1. A number from 1 to 50
' is drawn and written into the rlab1 label on the Menu form. That label's text is then read back
' and matched against "1" through "50" to pick one of twenty-five colours. The label is the only
' place the drawn number is kept, so any code reading rlab1 afterwards sees the value drawn here.
' Option Strict Off lets the integer go into the Text property without an explicit conversion.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.IO.Ports


Imports AxSHDocVw

Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Draws map to colours through a mirrored table: 1 to 25 walk a list, 26 repeats Black, and 27
    ''' to 49 walk the list back down. So most colours have two chances in fifty, while MidnightBlue
    ''' (25) and LightGoldenrodYellow (50) have one each.
    ''' </summary>
    Public Sub automcolortxt34()
        ' Any exception raised while reaching the forms or setting the colour is caught and
        ' discarded, and the method returns without reporting it.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim RandomClassInstance As New System.Random(Guid.NewGuid().GetHashCode())
            'find randomly one color
            My.Forms.Menu.rlab1.Text = RandomClassInstance.Next(1, 51)
            ' This compares strings, so it relies on the label giving back exactly the digits
            ' written above. Option Compare Text makes the comparison case-insensitive, which has
            ' no effect on digits.
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' A draw of 1 gives Black, and so does a draw of 26, making Black one of the
                ' colours with two chances.
                CreatePic1.MovingText34.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                ' Each value from 2 to 24 shares its colour with 51 minus that value; for example,
                ' 2 and 49 both give Lavender.
                CreatePic1.MovingText34.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText34.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText34.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText34.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText34.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText34.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText34.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText34.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText34.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText34.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText34.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText34.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText34.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText34.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText34.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText34.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText34.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText34.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText34.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText34.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText34.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText34.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText34.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 is the only value that yields MidnightBlue, so that colour comes up about
                ' once in fifty draws.
                CreatePic1.MovingText34.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' 26 repeats the colour of 1 instead of continuing the mirror, which begins at 27.
                CreatePic1.MovingText34.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                ' From here to 49 the list runs back down: 27 matches 24 (DimGray), 28 matches 23
                ' (Olive), and so on.
                CreatePic1.MovingText34.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText34.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText34.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText34.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText34.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText34.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText34.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText34.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText34.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText34.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText34.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText34.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText34.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText34.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText34.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                ' An example of the mirror: 42 gives White, the same as 9, because 51 minus 42 is
                ' 9.
                CreatePic1.MovingText34.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText34.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText34.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText34.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText34.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText34.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText34.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText34.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' Random.Next excludes its upper bound of 51, so 50 is the largest value drawn and
                ' every draw matches one branch. LightGoldenrodYellow appears nowhere else in the
                ' table.
                CreatePic1.MovingText34.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub
End Class

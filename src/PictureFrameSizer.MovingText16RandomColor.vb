' Picks a pseudo-random foreground color for the CreatePic1.MovingText16 control from a fixed
' table of named colors. A number from 1 to 50 is drawn, written into the Menu form's rlab1 label,
' and then read back from that label to choose the color. Option Compare Text makes the string
' comparisons below use text comparison, which gives the same result as binary comparison for
' these digit-only strings.
Option Compare Text
Imports System.Drawing.Drawing2D 'LinearGradientBrush
Imports System.ComponentModel 'Icontainer
Imports System.Drawing.Printing 'PrintDocument
Imports System.Math
Imports System.Reflection 'AppDomain.Current.GetAssemblies

Partial Public Class PictureFrameSizer
    Inherits Form

    ''' <summary>
    ''' Has no parameters and returns nothing. Each call overwrites both rlab1.Text and
    ''' MovingText16.ForeColor, so the label always shows the number behind the color that was last
    ''' applied.
    ''' </summary>
    Public Sub automcolortxt16()
        ' Any exception raised while reaching the forms or setting the color is caught and ignored
        ' by the empty Catch. In that case the method returns quietly and leaves the previous
        ' ForeColor in place.
        Try
            ' A new Random is created on every call and seeded from the hash of a fresh GUID. Two
            ' calls made within the same clock tick therefore still get different seeds, which a
            ' time-based default seed would not guarantee.
            Dim x As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so the value lies between 1 and 50 inclusive.
            ' The integer is implicitly converted to its decimal string when it is assigned to
            ' Text.
            My.Forms.Menu.rlab1.Text = x.Next(1, 51)

            ' The branches compare the label's text with string literals rather than with the
            ' drawn integer, so the label is the only place that carries the number. Any text
            ' outside "1" to "50" matches no branch and leaves the color unchanged.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText16.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText16.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText16.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText16.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText16.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText16.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText16.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText16.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText16.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText16.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText16.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText16.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText16.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText16.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText16.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText16.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText16.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText16.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText16.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText16.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText16.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText16.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText16.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText16.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                CreatePic1.MovingText16.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' Values 26 through 49 repeat the colors of values 1 through 25 in mirrored order.
                ' For example, 26 gives Black as 1 does, 27 gives DimGray as 24 does, and 37 gives
                ' Orange as 14 does. As a result, Black, Lavender and most of the other listed
                ' colors each have a 2 in 50 chance of being chosen. DimGray and Olive also appear
                ' twice within 1 to 25, so each of them comes up four times in total.
                CreatePic1.MovingText16.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText16.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText16.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText16.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText16.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText16.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText16.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText16.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText16.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText16.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText16.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText16.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText16.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText16.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText16.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText16.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText16.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText16.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText16.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText16.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText16.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText16.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText16.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText16.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' Only the value 50 gives LightGoldenrodYellow, so that color has a 1 in 50
                ' chance. It is the single entry in the table without a mirrored twin.
                CreatePic1.MovingText16.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch

        End Try
    End Sub
End Class

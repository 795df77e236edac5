' Picks a random foreground color for the MovingText43 control on CreatePic1. The method draws a
' whole number from 1 to 50 and writes it into the rlab1 label on the Menu form. It then reads
' that label text back and walks an ElseIf chain that maps each number to a named color. The label
' carries the value between the draw and the lookup, so any other code reading rlab1 afterwards
' sees the last number drawn. Option Compare Text makes the string tests case-insensitive, which
' has no effect on these digit-only strings.
Option Compare Text
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic.Strings
Imports System.Drawing.Drawing2D

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the ForeColor to one of 26 distinct named colors. Black and 23 other colors each come
    ''' up 2 times in 50, because values 2 to 24 share their color with 51 minus the value (3 and 48
    ''' both give DarkKhaki) and Black is given by both 1 and 26. MidnightBlue (25) and
    ''' LightGoldenrodYellow (50) each come up 1 time in 50.
    ''' </summary>
    Sub automcolortxt43()
        ' Any exception raised by the draw or an assignment is caught and discarded, so the method
        ' returns and ForeColor keeps whatever value it had before the failing step.
        Try


            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim rnum As New Random(Guid.NewGuid().GetHashCode())
            ' Next excludes its upper bound, so the result lies in 1 through 50. The Integer
            ' becomes its plain decimal text, such as "7", with no leading zero, which is the
            ' exact form the literals below expect.
            My.Forms.Menu.rlab1.Text = rnum.Next(1, 51)

            ' Each branch compares rlab1.Text as a string against a literal, so a match depends on
            ' the label still holding the text written just above; any other text matches no
            ' branch and leaves the color unchanged.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText43.ForeColor = Color.Black


            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText43.ForeColor = Color.Lavender


            ElseIf My.Forms.Menu.rlab1.Text = "3" Then

                CreatePic1.MovingText43.ForeColor = Color.DarkKhaki


            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText43.ForeColor = Color.Aqua


            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText43.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "6" Then

                CreatePic1.MovingText43.ForeColor = Color.Blue


            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText43.ForeColor = Color.Brown


            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText43.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText43.ForeColor = Color.White


            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText43.ForeColor = Color.Red


            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText43.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText43.ForeColor = Color.Violet


            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText43.ForeColor = Color.Green


            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText43.ForeColor = Color.Orange


            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText43.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText43.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText43.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText43.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText43.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText43.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText43.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText43.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText43.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText43.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 is the only value that gives MidnightBlue, at the midpoint of the mirrored
                ' sequence.
                CreatePic1.MovingText43.ForeColor = Color.MidnightBlue

            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' 26 repeats the color of 1 instead of mirroring 25, so from 27 onward each value
                ' n pairs with 51 minus n, for example 27 with 24 for DimGray.
                CreatePic1.MovingText43.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText43.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText43.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText43.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText43.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText43.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText43.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText43.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText43.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText43.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText43.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText43.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText43.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText43.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText43.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText43.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText43.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText43.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText43.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText43.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText43.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText43.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText43.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText43.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' 50 would mirror 1, but it gets LightGoldenrodYellow, which no other value
                ' produces.
                CreatePic1.MovingText43.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
            '<-------------------- End Automatic Text Color  --------------------> 
        End Try
    End Sub

End Class

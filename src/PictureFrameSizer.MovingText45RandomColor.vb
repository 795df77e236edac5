' Picks a random foreground color for the MovingText45 control on CreatePic1 each time
' automcolortxt45 runs. It draws a number from 1 to 50, stores it as text in rlab1 on the Menu
' form, then reads that text back through an If/ElseIf ladder to choose one of 26 named colors.
' The label therefore holds the last drawn value, and the color depends on that value
' round-tripping through Text unchanged. Option Compare Text makes every = comparison here
' case-insensitive, which has no effect on digit strings.
Option Compare Text

Imports System.Media
Imports System.Windows
Imports System.IO.Compression
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Permissions
Imports System
Imports System.Drawing.Drawing2D
Imports AxWMPLib
Imports Microsoft.VisualBasic.Devices

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call makes one draw and at most one color assignment, and it returns nothing. The
    ''' chance of each color follows from how often it appears in the ladder: Black, DimGray and the
    ''' other first 24 colors appear twice each, so each has a 2 in 50 (4%) chance. MidnightBlue and
    ''' LightGoldenrodYellow appear once each, so each has a 2% chance.
    ''' </summary>
    Public Sub automcolortxt45()
        ' Any exception in the body is caught and dropped, so callers never see a failure. If the
        ' failure comes after rlab1 is written, the label shows the new number while the color
        ' stays as it was.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim txtcolor As Random = New Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound is exclusive, so the result is 1 to 50. Assigning the Integer to
            ' Text converts it to a plain decimal string such as "7", with no padding, so it
            ' matches the literals below.
            My.Forms.Menu.rlab1.Text = txtcolor.Next(1, 51)


            ' The choice is read back from the label's Text rather than from a local value.
            ' Exactly one branch matches for any number from 1 to 50, and text outside that range
            ' would match none and leave the color unchanged.
            If My.Forms.Menu.rlab1.Text = "1" Then

                ' Black appears again at 26, so it is one of the colors drawn with doubled weight.
                CreatePic1.MovingText45.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "2" Then

                CreatePic1.MovingText45.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "3" Then

                CreatePic1.MovingText45.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "4" Then

                CreatePic1.MovingText45.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "5" Then

                CreatePic1.MovingText45.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "6" Then

                CreatePic1.MovingText45.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "7" Then

                CreatePic1.MovingText45.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "8" Then

                CreatePic1.MovingText45.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "9" Then

                CreatePic1.MovingText45.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "10" Then

                CreatePic1.MovingText45.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "11" Then

                CreatePic1.MovingText45.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "12" Then

                CreatePic1.MovingText45.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "13" Then

                CreatePic1.MovingText45.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "14" Then

                CreatePic1.MovingText45.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "15" Then

                CreatePic1.MovingText45.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "16" Then

                CreatePic1.MovingText45.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "17" Then

                CreatePic1.MovingText45.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "18" Then

                CreatePic1.MovingText45.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "19" Then

                CreatePic1.MovingText45.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "20" Then

                CreatePic1.MovingText45.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "21" Then

                CreatePic1.MovingText45.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "22" Then

                CreatePic1.MovingText45.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "23" Then

                CreatePic1.MovingText45.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "24" Then

                CreatePic1.MovingText45.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then

                ' 25 is the only number giving MidnightBlue, and it breaks the pairing that the
                ' other values in 1 to 25 have with 26 to 49.
                CreatePic1.MovingText45.ForeColor = Color.MidnightBlue

            ElseIf My.Forms.Menu.rlab1.Text = "26" Then

                ' Values 26 to 49 repeat the first 24 colors as a mirror. 26 maps to value 1's
                ' color, and 27 through 49 walk back from 24 down to 2. For example, 30 gives
                ' Turquoise, as 21 does, and 49 gives Lavender, as 2 does.
                CreatePic1.MovingText45.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "27" Then

                CreatePic1.MovingText45.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "28" Then

                CreatePic1.MovingText45.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "29" Then

                CreatePic1.MovingText45.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "30" Then

                CreatePic1.MovingText45.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "31" Then

                CreatePic1.MovingText45.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "32" Then

                CreatePic1.MovingText45.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "33" Then

                CreatePic1.MovingText45.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "34" Then

                CreatePic1.MovingText45.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "35" Then

                CreatePic1.MovingText45.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "36" Then

                CreatePic1.MovingText45.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "37" Then

                CreatePic1.MovingText45.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "38" Then

                CreatePic1.MovingText45.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "39" Then

                CreatePic1.MovingText45.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "40" Then

                CreatePic1.MovingText45.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "41" Then

                CreatePic1.MovingText45.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "42" Then

                CreatePic1.MovingText45.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "43" Then

                CreatePic1.MovingText45.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "44" Then

                CreatePic1.MovingText45.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "45" Then

                CreatePic1.MovingText45.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "46" Then

                CreatePic1.MovingText45.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "47" Then

                CreatePic1.MovingText45.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "48" Then

                CreatePic1.MovingText45.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "49" Then

                CreatePic1.MovingText45.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "50" Then

                ' 50 is the only value giving LightGoldenrodYellow, which appears nowhere else in
                ' the ladder.
                CreatePic1.MovingText45.ForeColor = Color.LightGoldenrodYellow



            End If


        Catch ex As Exception

        End Try
    End Sub
End Class

' Picks a random foreground color for the MovingText33 control on the CreatePic1 form, and keeps
' the number it drew in the Menu form's rlab1 label. A new Random yields a number from 1 to 50,
' and its text is written into rlab1. An If/ElseIf chain then reads that text back and maps it to
' one of 26 named colors. Option Compare Text makes the chain's string comparisons
' case-insensitive, which changes nothing for these digit-only strings.
Option Compare Text
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reaches both target controls through the My.Forms default instances, not through this form,
    ''' so the result does not depend on which PictureFrameSizer instance calls it. Accessing a
    ''' default instance that does not yet exist creates it. Each call draws again, so repeated
    ''' calls can give different colors.
    ''' </summary>
    Public Sub automcolortxt33()
        Try
            ' Seeding from the hash of a new GUID gives each call its own seed. Random objects
            ' built in quick succession therefore do not share one sequence, as time-based seeds
            ' can.
            Dim s As New Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound is exclusive, so the value lies in 1 to 50 inclusive. Storing it
            ' as text in rlab1 leaves the last drawn number in that label for any code that reads
            ' it.
            My.Forms.Menu.rlab1.Text = CStr(s.Next(1, 51))
            ' The chain tests the label text rather than the integer, so it relies on rlab1 still
            ' holding exactly what was just written. Every value from 1 to 50 has a branch, so a
            ' color is set unless an exception occurs. The empty Catch then leaves the old color
            ' in place without any report.
            If My.Forms.Menu.rlab1.Text = "1" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' Branches 26 to 49 repeat the colors of 1 to 24 in reverse order. For example, 27
                ' gives DimGray like 24, and 49 gives Lavender like 2. Black and each color from
                ' Lavender through DimGray therefore have two chances in 50, or 4 percent.
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' MidnightBlue at 25 and LightGoldenrodYellow at 50 are the only colors with a
                ' single branch, so each is chosen with probability 1 in 50, or 2 percent.
                My.Forms.CreatePic1.MovingText33.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub
End Class

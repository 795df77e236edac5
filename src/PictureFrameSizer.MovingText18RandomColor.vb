' Picks a random foreground color for the MovingText18 control on CreatePic1 each time
' automcolortxt18 is called. It draws a number from 1 to 50 and writes it into the Text of rlab1
' on the Menu form's default instance. It then reads that text back through a chain of string
' comparisons to choose one named System.Drawing color. Because the drawn number lives in rlab1,
' that label is state shared with any other code that reads or writes it, and after the call it
' holds the number that decided the color.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The method takes no arguments; its only effects are the new text of rlab1 and the new
    ''' ForeColor of MovingText18. Numbers 26 to 49 reuse the colors of 1 to 24 in reverse order, so
    ''' Black and each color from 2 to 24 come up 2 times in 50. MidnightBlue (25) and
    ''' LightGoldenrodYellow (50) each come up 1 time in 50.
    ''' </summary>
    Public Sub automcolortxt18() 'automatically sets the color of the moving text
        ' Any exception from the draw, the label write or the color assignment is caught and
        ' dropped, so the caller gets no error back.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim rand As New System.Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so the result runs from 1 through 50 and every
            ' value has a branch below. With Option Strict Off the Integer is turned into its
            ' decimal string, so 7 becomes "7".
            My.Forms.Menu.rlab1.Text = rand.Next(1, 51)
            ' These tests compare the label's Text, not the drawn Integer, so each call takes
            ' exactly one branch. Option Compare Text makes the comparisons case-insensitive,
            ' which changes nothing for digits.
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' Worked example: a draw of 1 stores "1" in rlab1, this first test matches and
                ' Black is assigned. All the ElseIf tests after it are then skipped.
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 ends the first run of colors, and MidnightBlue is chosen only here. From 26
                ' on, the list restarts at Black and then walks back from DimGray.
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' In the mirrored half, each number from 27 to 49 repeats the color of 51 minus
                ' that number. For example, 27 gives DimGray like 24, and 49 gives Lavender like
                ' 2.
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' 50 is the one value outside the mirrored pattern, and no other number selects
                ' LightGoldenrodYellow. A text outside 1 to 50 would match no branch and leave the
                ' color unchanged.
                CreatePic1.MovingText18.ForeColor = System.Drawing.Color.LightGoldenrodYellow
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

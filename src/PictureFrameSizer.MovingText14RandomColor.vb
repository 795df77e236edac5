' Picks a random foreground color for CreatePic1.MovingText14 each time automcolortxt14 runs. The
' drawn number passes through the text of My.Forms.Menu.rlab1, a label on another form, and stays
' visible there after the call. A chain of string comparisons then maps that text to one of 26
' named colors. Option Compare Text makes those comparisons case-insensitive, which changes
' nothing for the pure digit strings used here.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits Form

    ''' <summary>
    ''' Draws a number, writes it to rlab1, then reads the label back to choose the color, so rlab1
    ''' is shared state that any other reader sees. An exception anywhere in the body is caught and
    ''' dropped, so the call returns normally and the label keeps its last color.
    ''' </summary>
    Public Sub automcolortxt14()
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim rrundm As Random = New Random(Guid.NewGuid().GetHashCode())
            ' Random.Next excludes its upper bound, so the result is 1 to 50 inclusive. The
            ' Integer is turned into its decimal string when assigned to Text, and every branch
            ' below compares against that string.
            My.Forms.Menu.rlab1.Text = rrundm.Next(1, 51)
            ' The branches compare text, not numbers, so they match only because the label holds
            ' the plain decimal string just written. For example, a draw of 7 becomes "7" and
            ' lands on the Brown branch.
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' Value 1 and value 26 both give Black. Each color from values 1 to 24 appears
                ' twice in total, so each has a 2-in-50 (4%) chance.
                CreatePic1.MovingText14.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText14.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText14.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText14.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText14.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText14.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText14.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText14.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText14.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText14.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText14.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText14.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText14.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText14.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText14.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText14.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText14.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText14.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText14.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText14.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText14.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText14.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText14.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText14.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' MidnightBlue is reached only from 25, so its chance is 1 in 50 (2%).
                CreatePic1.MovingText14.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From 26 to 49 the colors of 1 to 24 repeat in a mirrored order: 26 repeats 1,
                ' then 27 repeats 24, 28 repeats 23, and so on down to 49, which repeats 2. For
                ' example, 41 gives Red, the same as 10.
                CreatePic1.MovingText14.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText14.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText14.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText14.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText14.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText14.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText14.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText14.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText14.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText14.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText14.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText14.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText14.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText14.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText14.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText14.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText14.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText14.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText14.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText14.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText14.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText14.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText14.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText14.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' LightGoldenrodYellow is reached only from 50, so, like MidnightBlue, it has a 2%
                ' chance. No value outside 1 to 50 can be drawn, so one branch always matches.
                CreatePic1.MovingText14.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub
End Class

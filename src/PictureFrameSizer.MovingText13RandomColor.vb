' Gives the scrolling text label MovingText13 on CreatePic1 a random foreground colour each time
' automcolortxt13 runs. The method rolls a number from 1 to 50 and stores it as text in rlab1 on
' the Menu form. It then matches that text against fifty string cases to pick the colour. Option
' Compare Text makes those string comparisons case-insensitive, which has no effect on the digit
' strings used here.
Option Compare Text

Imports System.Drawing.Imaging


Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every call draws a new number, overwrites rlab1.Text, and sets exactly one colour, because
    ''' the rolled value always falls within the cases below.
    ''' </summary>
    Sub automcolortxt13()
        ' Any exception, such as one from reaching the Menu or CreatePic1 forms, is caught and
        ' ignored, so a failed roll leaves the previous colour in place.
        Try
            'THIS CODE WORKS FOR RANDOM COLOR
            Dim generator = New Random(Guid.NewGuid().GetHashCode())
            ' Random.Next excludes its upper bound, so Next(1, 51) yields 1 to 50. Each call
            ' creates a new Random seeded from a fresh Guid's hash, so calls made in quick
            ' succession do not share a clock-based seed. The integer is implicitly converted to a
            ' string when it is stored in the label.
            My.Forms.Menu.rlab1.Text = generator.Next(1, 51)
            ' The branches compare the label's text, not the integer, so each case must match the
            ' exact decimal string, for example "7" rather than "07".
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' Black is reached from both 1 and 26, so it has a 2-in-50 chance of being picked.
                CreatePic1.MovingText13.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText13.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText13.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText13.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText13.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText13.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText13.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText13.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText13.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText13.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText13.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText13.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText13.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText13.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText13.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText13.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText13.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText13.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText13.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText13.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText13.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText13.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText13.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText13.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 sits between the two halves and maps to MidnightBlue, which appears nowhere
                ' else, so its chance is 1 in 50.
                CreatePic1.MovingText13.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From 26 to 49 the first 24 colours repeat in reverse order, so case n gets the
                ' same colour as case 50 − n.
                CreatePic1.MovingText13.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                ' For example, a roll of 27 gives DimGray, the same colour as 24, because 50 − 27
                ' = 23 mirrors position 24 in the reversed list. Every colour from 2 to 24
                ' likewise has two matching numbers.
                CreatePic1.MovingText13.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText13.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText13.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText13.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText13.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText13.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText13.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText13.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText13.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText13.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText13.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText13.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText13.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText13.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText13.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText13.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText13.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText13.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText13.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText13.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText13.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText13.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText13.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' 50 is the last possible value and maps to LightGoldenrodYellow, which is used
                ' only here. No Else branch is needed because every value from 1 to 50 has its own
                ' case.
                CreatePic1.MovingText13.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch

        End Try
    End Sub


End Class

' Draws a number from 1 to 50 at random and sets the fore color of MovingText37 on the default
' CreatePic1 form to the color that number maps to. The number goes through the Text of rlab1 on
' the default Menu form: it is written there as a string and read back for every comparison, so
' that label is shared state and keeps the last draw after the call returns. Option Compare Text
' makes those string comparisons case-insensitive, which changes nothing for strings made only of
' digits.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form


    'automcolortxt37
    Public Sub automcolortxt37()
        ' If anything in the body throws, the empty Catch discards the exception and the method
        ' returns normally, with ForeColor unchanged and rlab1 possibly already holding the new
        ' number.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim myNumbergen As New Random(Guid.NewGuid().GetHashCode())

            ' Random.Next excludes its upper bound, so Next(1, 51) gives 1 to 50 inclusive. CStr
            ' gives plain digits with no leading zero, for example 7 becomes "7", so exactly one
            ' branch below matches every draw. The My.Forms properties create a form's default
            ' instance on first use.
            My.Forms.Menu.rlab1.Text = CStr(myNumbergen.Next(1, 51))

            ' Each test re-reads the label text and the tests run in order, so a draw of 50 is
            ' compared against all fifty literals before it matches.
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' Black is reached from both 1 and 26, so its chance is 2 in 50.
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' MidnightBlue is reached only from 25, so its chance is 1 in 50.
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From here the list runs back through the first half. For n from 27 to 49 the
                ' color equals the one for 51 minus n; for example, 30 and 21 both give Turquoise,
                ' and 44 and 7 both give Brown. Number 26 gives Black again, the color for 1, not
                ' MidnightBlue from 25.
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' Only 50 gives LightGoldenrodYellow, so its chance is 1 in 50. Over all fifty
                ' draws, Black and the colors for 2 through 24 each come up 2 times in 50.
                ' MidnightBlue and LightGoldenrodYellow each come up once in 50. That totals 2 +
                ' 46 + 1 + 1 = 50.
                My.Forms.CreatePic1.MovingText37.ForeColor = Color.LightGoldenrodYellow
            End If

        Catch
        End Try

    End Sub
End Class

' Picks a random number from 1 to 50, stores it as text in rlab1 on the Menu form, and then maps
' that text to a fore color for MovingText8 on CreatePic1. The label is the only place the drawn
' value is kept, so each call overwrites it and it keeps showing the last number drawn. Option
' Compare Text makes the string equality tests below use text comparison, which gives the same
' result as binary comparison for digit strings.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits Form

#Region "Memory"
    ''' <summary>
    ''' Each call seeds a new generator, draws once and sets at most one color. Any exception inside
    ''' is caught and ignored, so MovingText8 keeps whatever ForeColor it had before.
    ''' </summary>
    Sub automcolortxt8()
        Try
            ' Seeding from the hash of a new GUID gives each call its own seed instead of the
            ' default seed, so calls made one right after another need not repeat the same draw.
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 51) excludes its upper bound, so values run from 1 to 50. The Integer is
            ' converted to its string form when assigned, so 7 becomes "7", which is the form the
            ' tests below match.
            My.Forms.Menu.rlab1.Text = r.Next(1, 51)
            ' Every If below is evaluated, but the label holds a single number, so only one branch
            ' matches.
            If My.Forms.Menu.rlab1.Text = "1" Then CreatePic1.MovingText8.ForeColor = Color.Black
            If My.Forms.Menu.rlab1.Text = "2" Then CreatePic1.MovingText8.ForeColor = Color.Lavender
            If My.Forms.Menu.rlab1.Text = "3" Then CreatePic1.MovingText8.ForeColor = Color.DarkKhaki
            If My.Forms.Menu.rlab1.Text = "4" Then CreatePic1.MovingText8.ForeColor = Color.Aqua
            If My.Forms.Menu.rlab1.Text = "5" Then CreatePic1.MovingText8.ForeColor = Color.Maroon
            If My.Forms.Menu.rlab1.Text = "6" Then CreatePic1.MovingText8.ForeColor = Color.Blue
            If My.Forms.Menu.rlab1.Text = "7" Then CreatePic1.MovingText8.ForeColor = Color.Brown
            If My.Forms.Menu.rlab1.Text = "8" Then CreatePic1.MovingText8.ForeColor = Color.Coral
            If My.Forms.Menu.rlab1.Text = "9" Then CreatePic1.MovingText8.ForeColor = Color.White
            If My.Forms.Menu.rlab1.Text = "10" Then CreatePic1.MovingText8.ForeColor = Color.Red
            If My.Forms.Menu.rlab1.Text = "11" Then CreatePic1.MovingText8.ForeColor = Color.Yellow
            If My.Forms.Menu.rlab1.Text = "12" Then CreatePic1.MovingText8.ForeColor = Color.Violet
            If My.Forms.Menu.rlab1.Text = "13" Then CreatePic1.MovingText8.ForeColor = Color.Green
            If My.Forms.Menu.rlab1.Text = "14" Then CreatePic1.MovingText8.ForeColor = Color.Orange
            If My.Forms.Menu.rlab1.Text = "15" Then CreatePic1.MovingText8.ForeColor = Color.Pink
            If My.Forms.Menu.rlab1.Text = "16" Then CreatePic1.MovingText8.ForeColor = Color.Navy
            If My.Forms.Menu.rlab1.Text = "17" Then CreatePic1.MovingText8.ForeColor = Color.Silver
            If My.Forms.Menu.rlab1.Text = "18" Then CreatePic1.MovingText8.ForeColor = Color.Tan
            If My.Forms.Menu.rlab1.Text = "19" Then CreatePic1.MovingText8.ForeColor = Color.PeachPuff
            If My.Forms.Menu.rlab1.Text = "20" Then CreatePic1.MovingText8.ForeColor = Color.MediumTurquoise
            If My.Forms.Menu.rlab1.Text = "21" Then CreatePic1.MovingText8.ForeColor = Color.Turquoise
            If My.Forms.Menu.rlab1.Text = "22" Then CreatePic1.MovingText8.ForeColor = Color.MediumVioletRed
            If My.Forms.Menu.rlab1.Text = "23" Then CreatePic1.MovingText8.ForeColor = Color.Olive
            If My.Forms.Menu.rlab1.Text = "24" Then CreatePic1.MovingText8.ForeColor = Color.DimGray
            If My.Forms.Menu.rlab1.Text = "25" Then CreatePic1.MovingText8.ForeColor = Color.MidnightBlue
            ' Value 26 repeats the color of 1, and values 27 to 49 repeat the colors of 24 down to
            ' 2. Each of those colors therefore has two chances in 50; Black, for example, matches
            ' on 1 or 26, a 4% chance.
            If My.Forms.Menu.rlab1.Text = "26" Then CreatePic1.MovingText8.ForeColor = Color.Black
            If My.Forms.Menu.rlab1.Text = "27" Then CreatePic1.MovingText8.ForeColor = Color.DimGray
            If My.Forms.Menu.rlab1.Text = "28" Then CreatePic1.MovingText8.ForeColor = Color.Olive
            If My.Forms.Menu.rlab1.Text = "29" Then CreatePic1.MovingText8.ForeColor = Color.MediumVioletRed
            If My.Forms.Menu.rlab1.Text = "30" Then CreatePic1.MovingText8.ForeColor = Color.Turquoise
            If My.Forms.Menu.rlab1.Text = "31" Then CreatePic1.MovingText8.ForeColor = Color.MediumTurquoise
            If My.Forms.Menu.rlab1.Text = "32" Then CreatePic1.MovingText8.ForeColor = Color.PeachPuff
            If My.Forms.Menu.rlab1.Text = "33" Then CreatePic1.MovingText8.ForeColor = Color.Tan
            If My.Forms.Menu.rlab1.Text = "34" Then CreatePic1.MovingText8.ForeColor = Color.Silver
            If My.Forms.Menu.rlab1.Text = "35" Then CreatePic1.MovingText8.ForeColor = Color.Navy
            If My.Forms.Menu.rlab1.Text = "36" Then CreatePic1.MovingText8.ForeColor = Color.Pink
            If My.Forms.Menu.rlab1.Text = "37" Then CreatePic1.MovingText8.ForeColor = Color.Orange
            If My.Forms.Menu.rlab1.Text = "38" Then CreatePic1.MovingText8.ForeColor = Color.Green
            If My.Forms.Menu.rlab1.Text = "39" Then CreatePic1.MovingText8.ForeColor = Color.Violet
            If My.Forms.Menu.rlab1.Text = "40" Then CreatePic1.MovingText8.ForeColor = Color.Yellow
            If My.Forms.Menu.rlab1.Text = "41" Then CreatePic1.MovingText8.ForeColor = Color.Red
            If My.Forms.Menu.rlab1.Text = "42" Then CreatePic1.MovingText8.ForeColor = Color.White
            If My.Forms.Menu.rlab1.Text = "43" Then CreatePic1.MovingText8.ForeColor = Color.Coral
            If My.Forms.Menu.rlab1.Text = "44" Then CreatePic1.MovingText8.ForeColor = Color.Brown
            If My.Forms.Menu.rlab1.Text = "45" Then CreatePic1.MovingText8.ForeColor = Color.Blue
            If My.Forms.Menu.rlab1.Text = "46" Then CreatePic1.MovingText8.ForeColor = Color.Maroon
            If My.Forms.Menu.rlab1.Text = "47" Then CreatePic1.MovingText8.ForeColor = Color.Aqua
            If My.Forms.Menu.rlab1.Text = "48" Then CreatePic1.MovingText8.ForeColor = Color.DarkKhaki
            If My.Forms.Menu.rlab1.Text = "49" Then CreatePic1.MovingText8.ForeColor = Color.Lavender
            ' Only 25 (MidnightBlue) and 50 (LightGoldenrodYellow) map to a color that appears
            ' once, so each has a 2% chance.
            If My.Forms.Menu.rlab1.Text = "50" Then CreatePic1.MovingText8.ForeColor = Color.LightGoldenrodYellow
        Catch
        End Try
    End Sub
#End Region

End Class

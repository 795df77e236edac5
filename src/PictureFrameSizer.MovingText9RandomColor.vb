' Gives the MovingText9 control on the CreatePic1 form a random foreground colour each time
' automcolortxt9 runs. A number from 1 to 50 is drawn, written into the rlab1 label on the Menu
' form, then read back as text to pick one of 26 named colours. Both forms are reached through
' their My.Forms default instances, so this routine shares that label and that control with those
' forms. Option Compare Text makes the string comparisons below ignore case, which changes nothing
' for the digit strings used here.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws a number, stores it as the label text, then walks an If/ElseIf chain over that text to
    ''' set the colour. It takes no arguments and returns nothing; its only effects are the new
    ''' label text and the new ForeColor.
    ''' </summary>
    Sub automcolortxt9()
        ' Any exception is swallowed here, for example one raised while reaching the forms. The
        ' colour is set as the last step, so a failure before it leaves the old colour in place.
        Try


            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim numcolor9 As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so the draw is 1 to 50. The Integer is
            ' converted to a String when it is assigned to Text, so the label shows the number and
            ' the chain below compares strings such as "7", not integers.
            My.Forms.Menu.rlab1.Text = numcolor9.Next(1, 51)
            ' The branches cover every value from 1 to 50, so each draw sets a colour. Most
            ' colours appear twice: Black, and Lavender through DimGray, each have a 2 in 50
            ' chance. MidnightBlue and LightGoldenrodYellow appear once each, a 1 in 50 chance.
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' Black is chosen here and again at "26".
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                ' White is chosen again at "42", which is 51 minus 9.
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' MidnightBlue appears only at "25".
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From "26" on, the list repeats the earlier colours. "26" gives Black like "1".
                ' Each value n from 27 to 49 gives the colour of 51 minus n; for example, 37 gives
                ' Orange like 14, and 49 gives Lavender like 2.
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                ' For example, "38" gives Green, as "13" does.
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' LightGoldenrodYellow appears only at "50", the highest value Next can return
                ' here.
                My.Forms.CreatePic1.MovingText9.ForeColor = Color.LightGoldenrodYellow
            End If

        Catch
        End Try
    End Sub
End Class

' Picks a random foreground colour for the MovingText48 control on CreatePic1, as one part of the
' partial PictureFrameSizer form. A number from 1 to 50 is drawn, written into rlab1 on the Menu
' form, and then read back as text to choose a named System.Drawing colour. Since the number
' passes through that label, Menu's rlab1 ends up showing the value that picked the colour. Text
' comparison mode has no effect on the digit-only strings tested here.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

#Region "txt color sub"
    ''' <summary>
    ''' Picks one colour per call and has no parameters or return value. If the draw or a control
    ''' access throws, the Try block swallows the error, and MovingText48 keeps its previous colour.
    ''' </summary>
    Public Sub automcolortxt48()
        ' Any exception is caught with no handling. A caller cannot tell whether a colour was
        ' applied.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound is exclusive, so the draw is 1 through 50. The integer is turned
            ' into a string when it is stored in Text. Reading My.Forms.Menu also creates the
            ' default Menu instance if none exists yet.
            My.Forms.Menu.rlab1.Text = r.Next(1, 51)
            ' Each branch compares the label's string, not a number, so values match only as the
            ' exact digits written above. Numbers 1 to 24 each share their colour with another
            ' number, which gives each of those colours a 4% (2 in 50) chance.
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' Black is reached from both 1 and 26, so its chance is 2 in 50.
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' MidnightBlue appears only at 25, so its chance is 1 in 50, half that of most
                ' colours.
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From 26 on, the colours repeat the first block in reverse. Black at 26 pairs
                ' with 1, and after it each n from 27 to 49 gets the colour of 51 minus n.
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                ' Worked case of the mirror rule: 27 gives 51 − 27 = 24, so it gets DimGray, the
                ' same colour as 24.
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                ' Worked case of the mirror rule: 44 gives 51 − 44 = 7, so it gets Brown, matching
                ' 7.
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' LightGoldenrodYellow appears only at 50 and nowhere in the first block, so like
                ' MidnightBlue its chance is 1 in 50. If the label text matched none of the fifty
                ' strings, no branch would run and the colour would stay as it was.
                CreatePic1.MovingText48.ForeColor = System.Drawing.Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub
#End Region
End Class

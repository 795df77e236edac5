' Picks a random foreground color for MovingText42 on CreatePic1 each time automcolortxt42 is
' called. A number from 1 to 50 is drawn and written into rlab1 on the default Menu form. That
' text is then read back and matched against fifty string literals, each tied to one named color.
' The label is the state shared between the draw and the choice, and it keeps the last number
' drawn after the call returns. Option Compare Text makes string comparisons in this file ignore
' case; for the digit strings compared here, that gives the same results as binary comparison.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The colors are not spread evenly. Values 26 to 49 repeat the colors of 1 and then 24 down to
    ''' 2 in reverse, so Black and the colors at 2 to 24 each come up with a chance of 2 in 50.
    ''' MidnightBlue (25) and LightGoldenrodYellow (50) each come up with a chance of 1 in 50.
    ''' </summary>
    Public Sub automcolortxt42()
        ' Any exception raised inside is caught and dropped without a message, so the caller never
        ' sees it. Whatever step had not yet run is skipped, which can leave rlab1 or the
        ' ForeColor at its previous value.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim rgen As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 51) excludes its upper bound, so the result is 1 to 50. Storing the Integer
            ' in Text turns it into its decimal string, so 7 becomes "7", the form the literal
            ' comparisons below expect.
            My.Forms.Menu.rlab1.Text = rgen.Next(1, 51)
            ' The chain stops at the first match, and every value Next can return here has its own
            ' branch. Text outside "1" to "50" would match none of them and leave the color
            ' unchanged.
            If My.Forms.Menu.rlab1.Text = "1" Then : CreatePic1.MovingText42.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then : CreatePic1.MovingText42.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then : CreatePic1.MovingText42.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then : CreatePic1.MovingText42.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then : CreatePic1.MovingText42.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then : CreatePic1.MovingText42.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then : CreatePic1.MovingText42.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then : CreatePic1.MovingText42.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then : CreatePic1.MovingText42.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then : CreatePic1.MovingText42.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then : CreatePic1.MovingText42.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then : CreatePic1.MovingText42.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then : CreatePic1.MovingText42.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then : CreatePic1.MovingText42.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then : CreatePic1.MovingText42.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then : CreatePic1.MovingText42.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then : CreatePic1.MovingText42.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then : CreatePic1.MovingText42.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then : CreatePic1.MovingText42.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then : CreatePic1.MovingText42.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then : CreatePic1.MovingText42.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then : CreatePic1.MovingText42.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then : CreatePic1.MovingText42.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then : CreatePic1.MovingText42.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then : CreatePic1.MovingText42.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then : CreatePic1.MovingText42.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then : CreatePic1.MovingText42.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then : CreatePic1.MovingText42.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then : CreatePic1.MovingText42.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then : CreatePic1.MovingText42.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then : CreatePic1.MovingText42.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then : CreatePic1.MovingText42.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then : CreatePic1.MovingText42.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then : CreatePic1.MovingText42.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then : CreatePic1.MovingText42.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then : CreatePic1.MovingText42.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then : CreatePic1.MovingText42.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then : CreatePic1.MovingText42.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then : CreatePic1.MovingText42.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then : CreatePic1.MovingText42.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then : CreatePic1.MovingText42.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then : CreatePic1.MovingText42.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then : CreatePic1.MovingText42.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then : CreatePic1.MovingText42.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then : CreatePic1.MovingText42.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then : CreatePic1.MovingText42.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then : CreatePic1.MovingText42.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then : CreatePic1.MovingText42.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then : CreatePic1.MovingText42.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then : CreatePic1.MovingText42.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch ex As Exception
        End Try

    End Sub
End Class

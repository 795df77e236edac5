' Picks a random foreground colour for the MovingText7 control on the CreatePic1 form. It draws a
' number from 1 to 50 and writes it into the rlab1 label on the Menu form. It then reads that
' label text back and chooses the colour with a chain of string comparisons. Both forms are
' reached through their My.Forms default instances, so the method changes state on two other forms
' rather than on PictureFrameSizer itself.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Takes no arguments and returns nothing. Each call changes two visible things: the number
    ''' shown in Menu.rlab1 and the colour of CreatePic1.MovingText7.
    ''' </summary>
    Public Sub automcolortxt7()
        ' The empty Catch swallows any exception raised while reaching the forms or setting the
        ' colour. In that case ForeColor keeps its previous value. If the failure comes after the
        ' draw has been stored, rlab1 can already show the new number.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim ran As New System.Random(Guid.NewGuid().GetHashCode())
            ' With Option Strict Off, the Integer from Next is converted to a String implicitly
            ' when it is assigned to Text. The label therefore doubles as the only store of the
            ' draw that the branches below read.
            My.Forms.Menu.rlab1.Text = ran.Next(1, 51)  'will give the range from 1-50
            ' Each test compares the label's text with a string literal, not a number. Option
            ' Compare Text makes the comparison case-insensitive, which has no effect on digit
            ' strings. The literals "1" to "50" each appear once, so exactly one branch matches
            ' any value Next can return. For example, a draw of 37 becomes the text "37" and
            ' selects Orange.
            If My.Forms.Menu.rlab1.Text = "1" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' MidnightBlue is assigned only at 25, so it has a 1 in 50 chance per call.
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From here on the table reuses earlier colours. 26 repeats the Black of 1, and 27
                ' through 49 mirror 24 down to 2. For example, 27 gives DimGray like 24, 38 gives
                ' Green like 13, and 49 gives Lavender like 2.
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                ' Red is reached at 41 and also at 10, so a call yields Red with probability 2 in
                ' 50.
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' LightGoldenrodYellow occurs only at 50. Together with MidnightBlue, it is one of
                ' two colours with probability 1 in 50. Each of the other 24 colours appears
                ' twice, at 2 in 50 each, giving 26 distinct colours in total.
                My.Forms.CreatePic1.MovingText7.ForeColor = System.Drawing.Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub

End Class

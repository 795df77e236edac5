' Picks a random foreground colour for the MovingText20 control on CreatePic1. A number from 1 to
' 50 is drawn and written into rlab1 on the Menu form. The label is then read back, and an ElseIf
' chain of string comparisons maps the number to a colour. rlab1 therefore acts as shared state:
' after the call it still shows the last number drawn. Option Strict Off is what lets an Integer
' be assigned straight to a Text property.
Option Compare Text
Option Strict Off

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call draws exactly one number and sets one colour. Numbers 26 to 49 repeat colours 1 to
    ''' 24 in reverse order, for example 27 gives DimGray like 24, and 49 gives Lavender like 2.
    ''' Only MidnightBlue (25) and LightGoldenrodYellow (50) occur once, so each of them has a 1 in
    ''' 50 chance. Every other colour has a 2 in 50 chance.
    ''' </summary>
    Sub automcolortxt20()
        ' The empty Catch swallows any exception raised while reaching the Menu form, its label or
        ' CreatePic1. When that happens the method returns quietly and ForeColor keeps its
        ' previous value.
        Try
            ' A fresh Random is built on every call, seeded from a new Guid's hash code. Each call
            ' therefore gets its own seed and does not depend on the default seeding.
            Dim rann As New Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound is exclusive, so the value is always between 1 and 50. Each value
            ' has one matching branch below, so one colour is always applied unless an exception
            ' occurs first. The Integer is stored as its decimal text, for example 7 becomes "7".
            My.Forms.Menu.rlab1.Text = rann.Next(1, 51)

            ' These are string comparisons under Option Compare Text. They match only because the
            ' label holds the plain decimal form written by the line above.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText20.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText20.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText20.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText20.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText20.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText20.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText20.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText20.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText20.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText20.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText20.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText20.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText20.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText20.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText20.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText20.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText20.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText20.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText20.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText20.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                ' From 21 onward the chain starts mirroring the colours listed above it, beginning
                ' with Turquoise.
                CreatePic1.MovingText20.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText20.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText20.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText20.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 is the only number that gives MidnightBlue.
                CreatePic1.MovingText20.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From here to 49 each branch gives the colour of 51 minus the number shifted by
                ' one, that is the colour of number 52 minus n. For example, 26 gives the colour
                ' of 26 minus 25, which is Black, and 40 gives the colour of 12 minus 1, which is
                ' Yellow for 11.
                CreatePic1.MovingText20.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText20.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText20.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText20.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText20.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText20.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText20.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText20.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText20.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText20.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText20.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText20.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText20.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText20.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText20.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText20.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText20.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText20.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText20.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText20.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText20.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText20.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText20.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText20.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' 50 is the only number that gives LightGoldenrodYellow, so no branch is left
                ' without a colour.
                CreatePic1.MovingText20.ForeColor = Color.LightGoldenrodYellow

            End If
        Catch
        End Try
    End Sub
End Class

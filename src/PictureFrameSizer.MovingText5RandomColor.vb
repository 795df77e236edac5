' Rolls a random number from 1 to 50, stores it as text in the Menu form's rlab1 label, and then
' maps that text to one of 26 named colors for the MovingText5 control on CreatePic1. Numbers 26
' to 49 reuse earlier colors: 26 repeats 1, and 27 to 49 repeat 24 down to 2. As a result, 24
' colors each have a 2 in 50 chance, while MidnightBlue (25) and LightGoldenrodYellow (50) each
' have a 1 in 50 chance. Text compare mode makes the string tests case-insensitive, which changes
' nothing for these digit strings.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The roll is written to the label first and read back from it, so rlab1 shows the last roll
    ''' and every branch tests that label's text rather than a local value.
    ''' </summary>
    Sub automcolortxt5()
        ' Any exception raised inside is caught and discarded, so the method always returns
        ' normally, and the color stays as it was if the failure comes before the assignment.
        Try

            ' Seeding from a new GUID's hash gives each call its own seed regardless of the clock,
            ' so two calls in quick succession do not share a sequence.
            Dim rnd1 = New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 51) excludes its upper bound, giving an integer from 1 to 50. Assigning it
            ' to Text turns it into its decimal string, so 37 becomes "37".
            My.Forms.Menu.rlab1.Text = rnd1.Next(1, 51)

            ' The chain is tested top to bottom and stops at the first match. Since the label
            ' holds one of "1" to "50", exactly one branch sets the color.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText5.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText5.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText5.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText5.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText5.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText5.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText5.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText5.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText5.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText5.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText5.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText5.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText5.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText5.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText5.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText5.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText5.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText5.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText5.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText5.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText5.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText5.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText5.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText5.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' MidnightBlue appears only here, so it is one of the two colors with a 1 in 50
                ' chance.
                CreatePic1.MovingText5.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' From here each value reuses an earlier color: 26 gives Black just as 1 does, and
                ' 30 gives Turquoise just as 21 does.
                CreatePic1.MovingText5.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText5.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText5.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText5.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText5.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText5.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText5.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText5.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText5.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText5.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText5.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText5.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText5.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText5.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText5.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText5.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText5.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText5.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText5.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText5.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText5.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText5.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText5.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText5.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' LightGoldenrodYellow is given only for 50, which makes it the second single-slot
                ' color alongside MidnightBlue at 25.
                CreatePic1.MovingText5.ForeColor = Color.LightGoldenrodYellow
            End If

        Catch

        End Try
    End Sub
End Class

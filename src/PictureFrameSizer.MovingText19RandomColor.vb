' Picks a random foreground colour for CreatePic1.MovingText19 each time automcolortxt19 runs. A
' fresh Random draws a number from 1 to 50 and writes it into the Menu form's rlab1 label. The
' label is then read back to choose one of a fixed set of named colours through a chain of text
' comparisons. The label therefore holds the last roll as state shared between the two forms.
' Option Compare Text makes those string comparisons case-insensitive, which has no effect on
' these digit-only strings.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no input and returns nothing; its only effects are the new rlab1 text and
    ''' MovingText19's ForeColor, and each call is independent of any earlier one.
    ''' </summary>
    Public Sub automcolortxt19()

        ' Any exception raised while reaching either form or setting a property is caught and
        ' discarded, so the call ends silently and MovingText19 keeps whatever colour it had.
        Try


            ' Seeding from the hash of a new Guid gives each call its own seed rather than one
            ' taken from the clock, so calls made close together need not produce the same roll.
            Dim randomcol As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 51) excludes its upper bound, so the roll is 1 to 50 inclusive. Assigning
            ' the integer to Text turns it into its decimal string, so 7 becomes "7", and the
            ' branches below compare against that string rather than the number.
            My.Forms.Menu.rlab1.Text = randomcol.Next(1, 51)


            ' Each test reads rlab1.Text again, so the colour follows whatever the label holds at
            ' that moment; a roll of 7 fails six tests and then sets Brown.
            If My.Forms.Menu.rlab1.Text = "1" Then


                CreatePic1.MovingText19.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "2" Then


                CreatePic1.MovingText19.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "3" Then


                CreatePic1.MovingText19.ForeColor = Color.DarkKhaki


            ElseIf My.Forms.Menu.rlab1.Text = "4" Then

                CreatePic1.MovingText19.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "5" Then

                CreatePic1.MovingText19.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "6" Then

                CreatePic1.MovingText19.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "7" Then

                CreatePic1.MovingText19.ForeColor = Color.Brown


            ElseIf My.Forms.Menu.rlab1.Text = "8" Then

                CreatePic1.MovingText19.ForeColor = Color.Coral


            ElseIf My.Forms.Menu.rlab1.Text = "9" Then


                CreatePic1.MovingText19.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "10" Then


                CreatePic1.MovingText19.ForeColor = Color.Red


            ElseIf My.Forms.Menu.rlab1.Text = "11" Then

                CreatePic1.MovingText19.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "12" Then

                CreatePic1.MovingText19.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "13" Then

                CreatePic1.MovingText19.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "14" Then

                CreatePic1.MovingText19.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "15" Then

                CreatePic1.MovingText19.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "16" Then

                CreatePic1.MovingText19.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "17" Then

                CreatePic1.MovingText19.ForeColor = Color.Silver


            ElseIf My.Forms.Menu.rlab1.Text = "18" Then

                CreatePic1.MovingText19.ForeColor = Color.Tan


            ElseIf My.Forms.Menu.rlab1.Text = "19" Then


                CreatePic1.MovingText19.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "20" Then

                CreatePic1.MovingText19.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "21" Then

                CreatePic1.MovingText19.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "22" Then

                CreatePic1.MovingText19.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "23" Then

                CreatePic1.MovingText19.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "24" Then

                CreatePic1.MovingText19.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then

                ' MidnightBlue is assigned only by 25, so it comes up with probability 1 in 50,
                ' half as often as most colours.
                CreatePic1.MovingText19.ForeColor = Color.MidnightBlue

            ElseIf My.Forms.Menu.rlab1.Text = "26" Then

                ' From here the table mirrors the first half: 26 repeats Black from 1, and 27 to
                ' 49 repeat the colours of 24 down to 2, so 27 gives DimGray like 24 and 49 gives
                ' Lavender like 2.
                CreatePic1.MovingText19.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "27" Then

                CreatePic1.MovingText19.ForeColor = Color.DimGray


            ElseIf My.Forms.Menu.rlab1.Text = "28" Then

                CreatePic1.MovingText19.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "29" Then

                CreatePic1.MovingText19.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "30" Then

                CreatePic1.MovingText19.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "31" Then

                CreatePic1.MovingText19.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "32" Then

                CreatePic1.MovingText19.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "33" Then


                CreatePic1.MovingText19.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "34" Then

                CreatePic1.MovingText19.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "35" Then

                CreatePic1.MovingText19.ForeColor = Color.Navy


            ElseIf My.Forms.Menu.rlab1.Text = "36" Then

                CreatePic1.MovingText19.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "37" Then

                CreatePic1.MovingText19.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "38" Then

                CreatePic1.MovingText19.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "39" Then

                CreatePic1.MovingText19.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "40" Then

                CreatePic1.MovingText19.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "41" Then

                CreatePic1.MovingText19.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "42" Then

                CreatePic1.MovingText19.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "43" Then

                CreatePic1.MovingText19.ForeColor = Color.Coral


            ElseIf My.Forms.Menu.rlab1.Text = "44" Then

                CreatePic1.MovingText19.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "45" Then

                CreatePic1.MovingText19.ForeColor = Color.Blue


            ElseIf My.Forms.Menu.rlab1.Text = "46" Then

                CreatePic1.MovingText19.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "47" Then

                CreatePic1.MovingText19.ForeColor = Color.Aqua


            ElseIf My.Forms.Menu.rlab1.Text = "48" Then

                CreatePic1.MovingText19.ForeColor = Color.DarkKhaki


            ElseIf My.Forms.Menu.rlab1.Text = "49" Then

                CreatePic1.MovingText19.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "50" Then

                ' LightGoldenrodYellow appears only here, so like MidnightBlue it has a 1 in 50
                ' chance, while Black and each colour for 2 to 24 come up 2 in 50. Every roll from
                ' 1 to 50 has a branch, so a colour is set on each call that raises no exception.
                CreatePic1.MovingText19.ForeColor = Color.LightGoldenrodYellow


            End If


        Catch

        End Try


    End Sub
End Class

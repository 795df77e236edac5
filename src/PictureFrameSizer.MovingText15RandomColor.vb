' Picks a random foreground color for the MovingText15 control on the CreatePic1 form. A number
' from 1 to 50 is drawn and written into the rlab1 label on the Menu form. That label's Text is
' then read back to choose one color from a chain of string comparisons. The label is therefore
' shared state: the color depends on what its Text holds right after the assignment. Text
' comparison mode makes the string matches case-insensitive, though the drawn values contain only
' digits.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits Form

    ''' <summary>
    ''' Draws once per call and sets the color directly. It returns nothing, so callers see the
    ''' effect only through the control's ForeColor and the label's Text. Both forms are reached
    ''' through My.Forms default instances, so it acts on whichever instances those return.
    ''' </summary>
    Public Sub automcolortxt15()

        ' Any exception raised inside, for example while reaching either form or control, is
        ' caught by the empty Catch below. ForeColor then stays as it was and nothing is reported.
        Try

            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim rint As New Random(Guid.NewGuid().GetHashCode())

            ' Next treats its upper bound as exclusive, so the value is 1 to 50. The integer is
            ' converted to its decimal string when stored in Text, which is why the branches below
            ' compare against strings such as "7" rather than numbers.
            My.Forms.Menu.rlab1.Text = rint.Next(1, 51)
            ' Each branch rereads the label's Text. A value of 10 fails the first nine string
            ' tests and matches the tenth, giving Red.
            If My.Forms.Menu.rlab1.Text = "1" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "2" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "3" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "4" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "5" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "6" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "7" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "8" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "9" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "10" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "11" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "12" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "13" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "14" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "15" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "16" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "17" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "18" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "19" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "20" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "21" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "22" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "23" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "24" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.MidnightBlue


                'BACKUP COLORS

            ElseIf My.Forms.Menu.rlab1.Text = "26" Then

                ' Values 26 to 49 repeat the first 25 colors. 26 is Black again, and 27 through 49
                ' walk the list backward from DimGray (as at 24) to Lavender (as at 2). So Black
                ' and each color from 2 to 25 has 2 chances in 50, or 4 percent.
                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "27" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "28" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "29" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "30" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "31" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "32" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.PeachPuff

            ElseIf My.Forms.Menu.rlab1.Text = "33" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "34" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "35" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "36" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "37" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "38" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "39" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "40" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Yellow

            ElseIf My.Forms.Menu.rlab1.Text = "41" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "42" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "43" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "44" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "45" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "46" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "47" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "48" Then

                My.Forms.CreatePic1.MovingText15.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "49" Then


                My.Forms.CreatePic1.MovingText15.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "50" Then

                ' LightGoldenrodYellow is reached only by 50 and appears in no other branch, so it
                ' has 1 chance in 50, or 2 percent. Every value from 1 to 50 has a branch, so
                ' after a successful draw the End If is never passed without a color being set.
                My.Forms.CreatePic1.MovingText15.ForeColor = Color.LightGoldenrodYellow

            End If


        Catch
        End Try

    End Sub

End Class

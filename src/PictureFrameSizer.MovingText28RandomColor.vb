' Gives the MovingText28 control on CreatePic1 a randomly chosen foreground colour. A number from
' 1 to 50 is drawn, written into the rlab1 label on the Menu form, and read back as text to pick
' one of fifty colour branches. That label is shared state: each call overwrites it with the
' latest draw. Option Compare Text makes the string comparisons below case-insensitive, which
' changes nothing for these all-digit values.
Option Compare Text
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no input and returns nothing; its only effects are on rlab1 and on
    ''' MovingText28.ForeColor, both of which belong to other forms. Nothing of PictureFrameSizer's
    ''' own state is read or changed.
    ''' </summary>
    Public Sub automcolortxt28()

        ' Any exception from the block, such as a failed access to either form's controls, is
        ' caught and discarded. In that case the colour stays whatever it was before the call.
        Try
            ' The generator is seeded from a new GUID's hash on each call, so calls made in quick
            ' succession still get unrelated seeds instead of repeating one sequence.
            Dim random1 As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 51) excludes its upper bound, so the draw is 1 to 50 inclusive. The Integer
            ' is implicitly converted to its decimal string when stored in Text, and the If chain
            ' compares that string.
            My.Forms.Menu.rlab1.Text = random1.Next(1, 51)


            ' The branches are checked in order, and each match sets the colour and leaves at once
            ' with Exit Sub. At most one assignment happens per call.
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' Exiting here stops the remaining comparisons from being evaluated.
                CreatePic1.MovingText28.ForeColor = Color.Black
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText28.ForeColor = Color.Lavender
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText28.ForeColor = Color.DarkKhaki
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText28.ForeColor = Color.Aqua
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText28.ForeColor = Color.Maroon
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText28.ForeColor = Color.Blue
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText28.ForeColor = Color.Brown
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText28.ForeColor = Color.Coral
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText28.ForeColor = Color.White
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText28.ForeColor = Color.Red
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText28.ForeColor = Color.Yellow
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText28.ForeColor = Color.Violet
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText28.ForeColor = Color.Green
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText28.ForeColor = Color.Orange
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText28.ForeColor = Color.Pink
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText28.ForeColor = Color.Navy
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText28.ForeColor = Color.Silver
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText28.ForeColor = Color.Tan
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText28.ForeColor = Color.PeachPuff
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText28.ForeColor = Color.MediumTurquoise
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText28.ForeColor = Color.Turquoise
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText28.ForeColor = Color.MediumVioletRed
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText28.ForeColor = Color.Olive
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText28.ForeColor = Color.DimGray
                Exit Sub
            End If
            ' 25 is one of only two values whose colour appears nowhere else in the list.
            If My.Forms.Menu.rlab1.Text = "25" Then
                CreatePic1.MovingText28.ForeColor = Color.MidnightBlue
                Exit Sub
            End If
            ' From 26 to 49 the list repeats colours 1 to 24 in reverse order: 26 matches 1
            ' (Black), 27 matches 24 (DimGray), and 49 matches 2 (Lavender). Each of those 24
            ' colours therefore comes up with probability 2 in 50. MidnightBlue (25) and
            ' LightGoldenrodYellow (50) come up with probability 1 in 50 each.
            If My.Forms.Menu.rlab1.Text = "26" Then
                CreatePic1.MovingText28.ForeColor = Color.Black
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText28.ForeColor = Color.DimGray
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText28.ForeColor = Color.Olive
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText28.ForeColor = Color.MediumVioletRed
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText28.ForeColor = Color.Turquoise
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText28.ForeColor = Color.MediumTurquoise
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText28.ForeColor = Color.PeachPuff
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText28.ForeColor = Color.Tan
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText28.ForeColor = Color.Silver
                Exit Sub
            End If
            ' Example: a draw of 35 fails the 34 tests above, matches here, and the text turns
            ' Navy, the same colour that a draw of 16 gives.
            If My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText28.ForeColor = Color.Navy
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText28.ForeColor = Color.Pink
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText28.ForeColor = Color.Orange
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText28.ForeColor = Color.Green
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText28.ForeColor = Color.Violet
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText28.ForeColor = Color.Yellow
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText28.ForeColor = Color.Red
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText28.ForeColor = Color.White
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText28.ForeColor = Color.Coral
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText28.ForeColor = Color.Brown
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText28.ForeColor = Color.Blue
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText28.ForeColor = Color.Maroon
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText28.ForeColor = Color.Aqua
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText28.ForeColor = Color.DarkKhaki
                Exit Sub
            End If
            If My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText28.ForeColor = Color.Lavender
                Exit Sub
            End If
            ' This is the highest value Next can return, so a draw always matches some branch.
            ' LightGoldenrodYellow is reachable only through this branch.
            If My.Forms.Menu.rlab1.Text = "50" Then
                CreatePic1.MovingText28.ForeColor = Color.LightGoldenrodYellow
                Exit Sub
            End If


        Catch : End Try

    End Sub


End Class

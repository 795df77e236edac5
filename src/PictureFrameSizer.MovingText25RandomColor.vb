' Gives the MovingText25 label on CreatePic1 a randomly chosen foreground color each time
' automcolortxt25 runs. A number from 1 to 50 is drawn and written as text into rlab1 on the Menu
' form. That label text is then read back through a chain of string comparisons that maps each
' value to exactly one color. Option Compare Text makes those comparisons case-insensitive, which
' makes no difference for these digit strings. Both forms must be reachable when the method runs,
' and any failure is dropped without notice.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Values 26 to 49 reuse the 24 colors of values 1 to 24 in a different order. Those 24 colors
    ''' each come up with a 2-in-50 (4%) chance, while MidnightBlue (25) and LightGoldenrodYellow
    ''' (50) each come up 1 time in 50 (2%). Nothing is returned; the only effects are the new rlab1
    ''' text and the new ForeColor.
    ''' </summary>
    Sub automcolortxt25()
        ' The empty Catch drops any exception, for example from a disposed control. If the failure
        ' comes after rlab1 is written, the Menu label shows the new number while MovingText25
        ' keeps its old color.
        Try
            'PICTURE FRAME 25 RANDOM COLOR CODE
            Dim rlabA1 As New Random(Guid.NewGuid().GetHashCode())
            ' A new Random is built on every call and seeded from a fresh Guid's hash, so calls
            ' made close together use differently seeded generators. Next(1, 51) excludes its
            ' upper bound, so it yields 1 to 50, and every draw matches exactly one branch below.
            ' The Integer is converted implicitly to a string when assigned, and the branches test
            ' that stored Text rather than the number, so the Menu label is the state both steps
            ' share.
            My.Forms.Menu.rlab1.Text = rlabA1.Next(1, 51)
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            If My.Forms.Menu.rlab1.Text = "1" Then '1
                ' Example: a draw of 1 stores "1", matches this first test and gives Black. A draw
                ' of 26 fails the tests for "1" to "25" and also ends on Black.
                CreatePic1.MovingText25.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then '1
                CreatePic1.MovingText25.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then '1
                CreatePic1.MovingText25.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then '1
                CreatePic1.MovingText25.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then '1
                CreatePic1.MovingText25.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then '1
                CreatePic1.MovingText25.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then '1
                CreatePic1.MovingText25.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then '1
                CreatePic1.MovingText25.ForeColor = Color.Coral
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then '2
                CreatePic1.MovingText25.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then '2
                CreatePic1.MovingText25.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then '2
                CreatePic1.MovingText25.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then '2
                CreatePic1.MovingText25.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then '2
                CreatePic1.MovingText25.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then '2
                CreatePic1.MovingText25.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then '2
                CreatePic1.MovingText25.ForeColor = Color.Pink
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then '3
                CreatePic1.MovingText25.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then '3
                CreatePic1.MovingText25.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then '3
                CreatePic1.MovingText25.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then '3
                CreatePic1.MovingText25.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then '3
                CreatePic1.MovingText25.ForeColor = Color.MediumTurquoise
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then '4
                CreatePic1.MovingText25.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then '4
                CreatePic1.MovingText25.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then '4
                CreatePic1.MovingText25.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then '4
                CreatePic1.MovingText25.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then '4
                ' MidnightBlue is reached only from 25, since the second half of the table never
                ' repeats it.
                CreatePic1.MovingText25.ForeColor = Color.MidnightBlue
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then '5
                ' From here the values reuse earlier colors. 26 to 30 give Black followed by the
                ' colors of 24 down to 21. 31 to 35 give the colors of 20 down to 16.
                CreatePic1.MovingText25.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then '5
                CreatePic1.MovingText25.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then '5
                CreatePic1.MovingText25.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then '5
                CreatePic1.MovingText25.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then '5
                CreatePic1.MovingText25.ForeColor = Color.Turquoise
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then '6
                CreatePic1.MovingText25.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then '6
                CreatePic1.MovingText25.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then '6
                CreatePic1.MovingText25.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then '6
                CreatePic1.MovingText25.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then '6
                CreatePic1.MovingText25.ForeColor = Color.Navy
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then '7
                ' 36 to 40 give the colors of 15 down to 11.
                CreatePic1.MovingText25.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then '7
                CreatePic1.MovingText25.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then '7
                CreatePic1.MovingText25.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then '7
                CreatePic1.MovingText25.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then '7
                CreatePic1.MovingText25.ForeColor = Color.Yellow
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then '8
                ' 41 to 49 give the colors of 10 down to 2, so Lavender at 49 matches 2 and Red
                ' here matches 10.
                CreatePic1.MovingText25.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then '8
                CreatePic1.MovingText25.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then '8
                CreatePic1.MovingText25.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then '8
                CreatePic1.MovingText25.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then '8
                CreatePic1.MovingText25.ForeColor = Color.Blue
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then '9
                CreatePic1.MovingText25.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then '9
                CreatePic1.MovingText25.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then '9
                CreatePic1.MovingText25.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then '9
                CreatePic1.MovingText25.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then '9
                ' 50 is the only value whose color appears nowhere else in the chain. No Else
                ' branch is needed, because the draw cannot fall outside 1 to 50.
                CreatePic1.MovingText25.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub
End Class

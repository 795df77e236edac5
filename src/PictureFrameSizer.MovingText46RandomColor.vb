' Sets a random foreground color for CreatePic1.MovingText46. automcolortxt46 draws an integer
' from 1 to 50 and stores it as text in rlab1 on the Menu form. It then reads that same text back
' through a chain of string comparisons to pick one of a fixed set of System.Drawing colors. So
' rlab1 both shows the draw and carries it to the color choice, and afterwards it holds the number
' behind the current color. Option Compare Text makes the = comparisons case-insensitive, which
' changes nothing for these digit-only strings.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns nothing. Its effects are the new rlab1.Text and, for any draw, one new
    ''' MovingText46.ForeColor.
    ''' </summary>
    Sub automcolortxt46()
        ' Any exception raised inside is caught and discarded, so the caller never sees it. If the
        ' failure comes before the color assignment, MovingText46 keeps its earlier color.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim myRand As New Random(Guid.NewGuid().GetHashCode())

            ' The upper bound of Next is exclusive, so the draw is 1 to 50 inclusive. The Integer
            ' is stored as its decimal string, so 7 becomes "7", which is the form every branch
            ' below compares against.
            My.Forms.Menu.rlab1.Text = myRand.Next(1, 51)

            ' Each branch tests exact string equality, so the branches could be reordered without
            ' changing the outcome. Every value Next can return here matches exactly one branch.
            If My.Forms.Menu.rlab1.Text = "1" Then

                CreatePic1.MovingText46.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then

                CreatePic1.MovingText46.ForeColor = Color.Lavender


            ElseIf My.Forms.Menu.rlab1.Text = "3" Then

                CreatePic1.MovingText46.ForeColor = Color.DarkKhaki


            ElseIf My.Forms.Menu.rlab1.Text = "4" Then

                CreatePic1.MovingText46.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "5" Then


                CreatePic1.MovingText46.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "6" Then


                CreatePic1.MovingText46.ForeColor = Color.Blue


            ElseIf My.Forms.Menu.rlab1.Text = "7" Then

                CreatePic1.MovingText46.ForeColor = Color.Brown


            ElseIf My.Forms.Menu.rlab1.Text = "8" Then


                CreatePic1.MovingText46.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "9" Then


                CreatePic1.MovingText46.ForeColor = Color.White

            ElseIf My.Forms.Menu.rlab1.Text = "10" Then

                CreatePic1.MovingText46.ForeColor = Color.Red


            ElseIf My.Forms.Menu.rlab1.Text = "11" Then


                CreatePic1.MovingText46.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "12" Then


                CreatePic1.MovingText46.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "13" Then


                CreatePic1.MovingText46.ForeColor = Color.Green


            ElseIf My.Forms.Menu.rlab1.Text = "14" Then


                CreatePic1.MovingText46.ForeColor = Color.Orange


            ElseIf My.Forms.Menu.rlab1.Text = "15" Then


                CreatePic1.MovingText46.ForeColor = Color.Pink

            ElseIf My.Forms.Menu.rlab1.Text = "16" Then


                CreatePic1.MovingText46.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "17" Then


                CreatePic1.MovingText46.ForeColor = Color.Silver

            ElseIf My.Forms.Menu.rlab1.Text = "18" Then


                CreatePic1.MovingText46.ForeColor = Color.Tan


            ElseIf My.Forms.Menu.rlab1.Text = "19" Then


                CreatePic1.MovingText46.ForeColor = Color.PeachPuff


            ElseIf My.Forms.Menu.rlab1.Text = "20" Then


                CreatePic1.MovingText46.ForeColor = Color.MediumTurquoise


            ElseIf My.Forms.Menu.rlab1.Text = "21" Then


                CreatePic1.MovingText46.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "22" Then


                CreatePic1.MovingText46.ForeColor = Color.MediumVioletRed


            ElseIf My.Forms.Menu.rlab1.Text = "23" Then


                CreatePic1.MovingText46.ForeColor = Color.Olive


            ElseIf My.Forms.Menu.rlab1.Text = "24" Then


                CreatePic1.MovingText46.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then


                ' No later number repeats MidnightBlue, so only a draw of 25 selects it.
                CreatePic1.MovingText46.ForeColor = Color.MidnightBlue


            ElseIf My.Forms.Menu.rlab1.Text = "26" Then


                ' From 26 on, the list walks back through the earlier colors. 26 repeats the Black
                ' of 1, and each n from 27 to 49 reuses the color of 51 − n, so 27 and 24 both
                ' give DimGray.
                CreatePic1.MovingText46.ForeColor = Color.Black


            ElseIf My.Forms.Menu.rlab1.Text = "27" Then


                CreatePic1.MovingText46.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "28" Then


                CreatePic1.MovingText46.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then


                CreatePic1.MovingText46.ForeColor = Color.MediumVioletRed

            ElseIf My.Forms.Menu.rlab1.Text = "30" Then


                CreatePic1.MovingText46.ForeColor = Color.Turquoise


            ElseIf My.Forms.Menu.rlab1.Text = "31" Then


                CreatePic1.MovingText46.ForeColor = Color.MediumTurquoise

            ElseIf My.Forms.Menu.rlab1.Text = "32" Then


                CreatePic1.MovingText46.ForeColor = Color.PeachPuff


            ElseIf My.Forms.Menu.rlab1.Text = "33" Then


                CreatePic1.MovingText46.ForeColor = Color.Tan

            ElseIf My.Forms.Menu.rlab1.Text = "34" Then


                CreatePic1.MovingText46.ForeColor = Color.Silver


            ElseIf My.Forms.Menu.rlab1.Text = "35" Then


                CreatePic1.MovingText46.ForeColor = Color.Navy

            ElseIf My.Forms.Menu.rlab1.Text = "36" Then


                CreatePic1.MovingText46.ForeColor = Color.Pink


            ElseIf My.Forms.Menu.rlab1.Text = "37" Then


                CreatePic1.MovingText46.ForeColor = Color.Orange


            ElseIf My.Forms.Menu.rlab1.Text = "38" Then


                CreatePic1.MovingText46.ForeColor = Color.Green


            ElseIf My.Forms.Menu.rlab1.Text = "39" Then


                CreatePic1.MovingText46.ForeColor = Color.Violet

            ElseIf My.Forms.Menu.rlab1.Text = "40" Then


                CreatePic1.MovingText46.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "41" Then


                CreatePic1.MovingText46.ForeColor = Color.Red

            ElseIf My.Forms.Menu.rlab1.Text = "42" Then


                CreatePic1.MovingText46.ForeColor = Color.White


            ElseIf My.Forms.Menu.rlab1.Text = "43" Then


                CreatePic1.MovingText46.ForeColor = Color.Coral

            ElseIf My.Forms.Menu.rlab1.Text = "44" Then


                CreatePic1.MovingText46.ForeColor = Color.Brown

            ElseIf My.Forms.Menu.rlab1.Text = "45" Then


                CreatePic1.MovingText46.ForeColor = Color.Blue

            ElseIf My.Forms.Menu.rlab1.Text = "46" Then


                CreatePic1.MovingText46.ForeColor = Color.Maroon

            ElseIf My.Forms.Menu.rlab1.Text = "47" Then


                CreatePic1.MovingText46.ForeColor = Color.Aqua

            ElseIf My.Forms.Menu.rlab1.Text = "48" Then


                CreatePic1.MovingText46.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "49" Then


                CreatePic1.MovingText46.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "50" Then


                ' LightGoldenrodYellow appears only here, so it comes up 1 time in 50. A paired
                ' color such as Lavender (2 or 49) comes up 2 times in 50.
                CreatePic1.MovingText46.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub


End Class
